' Tracks unpaid credit sales. It lists them by customer, by sale number, by due-date range or all
' at once, lets the user mark one sale as paid, prints an invoice for the selected sale and sends
' the whole list to a report form. Every query goes through the single connection opened in Load
' and the shared command and reader fields, and each method resets them before use. The customer
' lookup panel fills Tcusid, which the by-customer search reads. The search results fill
' dgvreportsale, and the context-menu actions, the invoice drawing and the report export all read
' that grid by fixed column positions: 0 name, 1 sale number, 2 sale date, 3 amount, 4 status, 5
' due date, 6 hidden member_id. ThaiBaht and NumberToText turn the invoice amount into Thai words.
Imports System.Globalization
Imports System.Data.OleDb
Imports System.Data.OleDb.OleDbConnection
Imports System.IO.File
Imports System.Drawing.Printing
Public Class frmPay
    ''' <summary>
    ''' Opened once in frmPay_Load and used by every query and the payment transaction in this form.
    ''' </summary>
    Dim Conn As New OleDbConnection
    ''' <summary>
    ''' Shared by all queries. Each method sets CommandType, clears Parameters and sets Connection
    ''' and CommandText again, because values from the previous query would otherwise carry over.
    ''' </summary>
    Dim Cmd As New OleDbCommand
    Dim da As OleDbDataAdapter
    Dim ds As New DataSet
    Dim dt As DataTable
    Dim Tr As OleDbTransaction
    ''' <summary>
    ''' Shared reader. Every branch closes it after loading or on no rows, so the shared command can
    ''' run again.
    ''' </summary>
    Dim Dr As OleDbDataReader
    ''' <summary>
    ''' Used only to write date literals into SQL in month-first form.
    ''' </summary>
    Dim dten As New CultureInfo("en-US")
    ''' <summary>
    ''' Used for dates shown on screen or printed. This culture's default calendar is the Thai
    ''' Buddhist one, so the printed years are 543 greater than the Gregorian year.
    ''' </summary>
    Dim dtth As New CultureInfo("th-TH")
    Private Sub frmPay_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Closes any open connection first so the new connection string can be set, then reopens
        ' it for the form's lifetime.
        With Conn
            If .State = ConnectionState.Open Then .Close()
            .ConnectionString = strconn
            .Open()
        End With

        sslbldate1.Text = Now.Date.ToString("d MMMM yyyy", dtth)
        sslbluser1.Text = login_name
        Me.Text = program_name

    End Sub
    ''' <summary>
    ''' Splits the amount into baht and satang by formatting it to two decimals. It converts each
    ''' part with NumberToText and appends the baht unit, plus either the "exact" suffix when satang
    ''' is zero or the satang words and satang unit.
    ''' </summary>
    Public Shared Function ThaiBaht(ByVal pAmount As Double) As String
        Dim lBaht As String
        Dim lSatang As String
        Dim lSrcAmount As String

        If pAmount = 0 Then
            Return "ศูนย์บาทถ้วน"
        Else
            ' Example: 1234.5 formats as "1234.50", rounded to two places so satang is always
            ' exactly two characters.
            lSrcAmount = Format(pAmount, "###0.00")
            ' Takes the last two characters, "50" in the example, as the satang digits.
            lSatang = Mid(lSrcAmount, Len(lSrcAmount) - 1, 2)
            ' Drops the decimal point and satang, leaving "1234" as the whole-baht digits.
            lSrcAmount = Mid(lSrcAmount, 1, Len(lSrcAmount) - 3)

            lBaht = NumberToText(CDbl(lSrcAmount))

            ' The satang text still has its leading zero, e.g. "05". CDbl turns it into 5, so
            ' NumberToText reads five and not zero-five.
            If CDbl(lSatang) <> 0 Then
                lSatang = NumberToText(CDbl(lSatang))
            Else
                lSatang = ""
            End If

            If lSatang.Trim = "" Then
                lBaht &= "บาทถ้วน"
            Else
                lBaht &= "บาท" & lSatang & "สตางค์"
            End If

            Return lBaht

        End If
    End Function

    ''' <summary>
    ''' Reads the whole-number string from right to left. Each digit gets a word from lDigitText,
    ''' joined to the place word from lLevelText for its position, and each piece is prepended to
    ''' the result. Example: 1234 gives "4" as the units, "3" with the tens word, "2" with the
    ''' hundreds word and "1" with the thousands word.
    ''' </summary>
    Private Shared Function NumberToText(ByVal pAmount As Double) As String
        ' Indexed by the digit value, so index 0 is empty and a zero digit adds no word.
        Dim lDigitText() As String = {"", "หนึ่ง", "สอง", "สาม", "สี่", "ห้า", "หก", "เจ็ด", "แปด", "เก้า", "สิบ"}
        Dim lLevelText() As String = {"", "สิบ", "ร้อย", "พัน", "หมื่น", "แสน", "ล้าน"}
        Dim lResult As String = ""
        Dim lDigit As String

        Dim lStrAmount As String
        Dim lLen As Integer

        Dim lPosition As Integer
        Dim i As Integer

        ' Callers pass only whole numbers, so the string holds digits only, and its length sets
        ' how many places are read.
        lStrAmount = pAmount.ToString
        lLen = Len(lStrAmount)
        For i = 0 To lLen - 1
            ' Maps the index from the right onto a place from 0 to 6 that repeats every six digits
            ' after the units. Integer division truncates toward zero, so i=0 gives 0, i=1..6 give
            ' 1..6, i=7 gives 1 (tens of millions) and i=12 gives 6 again.
            lPosition = i - 6 * ((i - 1) \ 6)
            lDigit = Mid(lStrAmount, lLen - i, 1)
            Dim strTemp As String = ""
            Select Case lPosition
                Case 0
                    ' A units digit of 1 in a number with more digits uses the special "et" form
                    ' (e.g. 21, 101). On its own, as in 1, it is the plain word for one.
                    If lDigit = "1" And lLen > 1 Then
                        strTemp = "เอ็ด"
                    Else
                        If lDigit <> "0" Then
                            strTemp = lDigitText(CInt(lDigit))
                        End If
                    End If
                ' The tens place has two irregular forms: 1 gives just the tens word (10 to 19),
                ' and 2 gives the "yi" prefix (20 to 29). Other non-zero digits join their digit
                ' word to the tens word.
                Case 1
                    If lDigit = "1" Then
                        strTemp = lLevelText(lPosition)
                    ElseIf lDigit = "2" Then
                        strTemp = "ยี่" & lLevelText(lPosition)
                    ElseIf lDigit <> "0" Then
                        strTemp = lDigitText(CInt(lDigit)) & lLevelText(lPosition)
                    End If
                Case 2, 3, 4, 5
                    If lDigit <> "0" Then
                        strTemp = lDigitText(CInt(lDigit)) & lLevelText(lPosition)
                    End If
                ' The million place always emits the million word, even when its digit is 0.
                ' Otherwise 10,000,000 would lose the unit: i=6 gives "million", then i=7 with
                ' digit 1 in the tens place adds "ten" in front.
                Case 6
                    If lDigit = "0" Then
                        strTemp = "ล้าน"
                    Else
                        ' A 1 here with higher digits above it, as in 11,000,000, takes the "et"
                        ' form, matching the rule for the units place.
                        If lDigit = "1" And (lLen - 1) > i Then
                            strTemp = "เอ็ดล้าน"
                        Else
                            strTemp = lDigitText(CInt(lDigit)) & lLevelText(lPosition)
                        End If
                    End If
            End Select
            ' Prepending keeps the words in reading order even though digits are processed from
            ' the right.
            lResult = strTemp & lResult
        Next

        Return lResult
    End Function

    ''' <summary>
    ''' Shows the customer lookup panel and runs the search at once, so the current keyword fills
    ''' the list before the user types.
    ''' </summary>
    Private Sub Bcusmember_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bcusmember.Click

        Bcusmember.Enabled = False
        Pcusmember.Visible = True
        Tkeywordcus.Focus()
        showcusmember(Tkeywordcus.Text)

    End Sub

    Private Sub BclosePcusmember_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BclosePcusmember.Click

        Bcusmember.Enabled = True
        Pcusmember.Visible = False

    End Sub
    ''' <summary>
    ''' Searches members whose id, name or shop contains the keyword. Column positions in the grid
    ''' follow the member table's column order, and at least eight columns are expected.
    ''' </summary>
    Sub showcusmember(ByVal keywordcus As String)
        With Cmd
            Dim dtsearch As DataTable
            .CommandType = CommandType.Text
            .Parameters.Clear()
            .Connection = Conn
            ' OleDb binds ? placeholders by position, not by name. The same keyword is added three
            ' times, in this order, to fill all three.
            .CommandText = "Select * From member where member_id like ? OR member_name like ? OR member_shop like ?"
            .Parameters.AddWithValue("@member_id", "%" & keywordcus & "%")
            .Parameters.AddWithValue("@member_name", "%" & keywordcus & "%")
            .Parameters.AddWithValue("@member_shop", "%" & keywordcus & "%")
            Dr = .ExecuteReader
            ' With no matches the grid is unbound instead of keeping the previous results.
            If Dr.HasRows Then
                dtsearch = New DataTable
                dtsearch.Clear()
                dtsearch.Load(Dr)
                Dr.Close()
                With dgvcusmember
                    .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 9.75, FontStyle.Regular)
                    .DefaultCellStyle.Font = New Font("Tahoma", 9.75, FontStyle.Regular)
                    .DataSource = dtsearch
                    ' Only columns 0 (id), 2 (name) and 3 (shop) are shown.
                    ' dgvcusmember_CellDoubleClick reads cells 0 and 2.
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

    End Sub
    Private Sub dgvcusmember_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvcusmember.CellContentClick

    End Sub

    Private Sub dgvcusmember_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvcusmember.CellDoubleClick

        With dgvcusmember
            If .RowCount > 0 Then
                ' Fills Tcusid, which showreportsale reads when searching by customer, and closes
                ' the panel.
                Tcusid.Text = .CurrentRow.Cells(0).Value.ToString
                Tcusname.Text = .CurrentRow.Cells(2).Value.ToString
                Bcusmember.Enabled = True
                Pcusmember.Visible = False
            End If
        End With

    End Sub

    ''' <summary>
    ''' Reruns the search after every key release, so the list narrows as the user types.
    ''' </summary>
    Private Sub Tkeywordcus_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Tkeywordcus.KeyUp
        showcusmember(Tkeywordcus.Text)

    End Sub
    ''' <summary>
    ''' Enter in the sale number box runs the same search as the process button.
    ''' </summary>
    Private Sub Trun_id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Trun_id.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            showreportsale()
        End If
    End Sub
    ''' <summary>
    ''' Picks one of three queries by the checked radio button, then shows the unpaid sales and
    ''' their total. With no rows it clears the grid, sets the total to zero and tells the user
    ''' nothing is outstanding.
    ''' </summary>
    Sub showreportsale()
        Try
            Dim total As Double = 0
            Dim dtreportsale As DataTable
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn

                If Rname.Checked = True Then
                    ' One row per sale. sum/count gives the average of pro_sum, plus the average
                    ' vat_cost times the average vat_type. Example: three lines each with pro_sum
                    ' 1000, vat_cost 70 and vat_type 1 give 1000 + 70×3/3 = 1070; with vat_type 0
                    ' it is 1000. Member id '00000' is excluded, and only rows whose status is the
                    ' unpaid text are kept.
                    .CommandText = "Select m.member_name,s.run_id,s.pro_date,(sum(s.pro_sum) / count(s.pro_sum)) + ((sum(s.vat_cost) / count(s.vat_cost)) * sum(s.vat_type) / count(s.vat_type))," _
                                + "s.sale_pay,s.pay_date,s.member_id from sale s,member m where s.member_id=m.member_id And s.member_id <> '00000'" _
                                + " And s.member_id=? And s.sale_pay='ยังไม่ชำระเงิน'" _
                                + " group by m.member_name,s.run_id,s.pro_date,s.sale_pay,s.pay_date,s.member_id" _
                                + " order by s.run_id"
                    ' Uses the id copied in from the customer lookup panel.
                    .Parameters.AddWithValue("@member_id", Tcusid.Text.Trim)
                ElseIf Rrun_id.Checked = True Then
                    .CommandText = "Select m.member_name,s.run_id,s.pro_date,(sum(s.pro_sum) / count(s.pro_sum)) + ((sum(s.vat_cost) / count(s.vat_cost)) * sum(s.vat_type) / count(s.vat_type))," _
                                + "s.sale_pay,s.pay_date,s.member_id from sale s,member m where s.member_id=m.member_id And s.member_id <> '00000'" _
                                + " And s.run_id=? And s.sale_pay='ยังไม่ชำระเงิน'" _
                                + " group by m.member_name,s.run_id,s.pro_date,s.sale_pay,s.sale_pay,s.pay_date,s.member_id" _
                                + " order by s.run_id"
                    .Parameters.AddWithValue("@run_id", Trun_id.Text.Trim)
                ElseIf Rdate.Checked = True Then
                    .CommandText = "Select m.member_name,s.run_id,s.pro_date,(sum(s.pro_sum) / count(s.pro_sum)) + ((sum(s.vat_cost) / count(s.vat_cost)) * sum(s.vat_type) / count(s.vat_type))," _
                               + "s.sale_pay,s.pay_date,s.member_id from sale s,member m where s.member_id=m.member_id And s.member_id <> '00000'" _
                               + " And (s.pay_date BETWEEN #" & dtp_begin.Value.ToString("MM-dd-yyyy", dten) & "#" _
                               + " AND #" & dtp_end.Value.ToString("MM-dd-yyyy", dten) & "#)" _
                               + " And s.sale_pay='ยังไม่ชำระเงิน'" _
                               + " group by m.member_name,s.run_id,s.pro_date,s.sale_pay,s.sale_pay,s.pay_date,s.member_id" _
                               + " order by s.run_id"
                End If

                Dr = .ExecuteReader
                ' The selected column order sets the grid columns that later code reads, and
                ' column 6 (member_id) stays hidden for the invoice lookup.
                If Dr.HasRows Then
                    dtreportsale = New DataTable
                    dtreportsale.Clear()
                    dtreportsale.Load(Dr)
                    Dr.Close()
                    With dgvreportsale
                        .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 9.75, FontStyle.Regular)
                        .DefaultCellStyle.Font = New Font("Tahoma", 9.75, FontStyle.Regular)
                        .DataSource = dtreportsale
                        .Columns(0).HeaderText = "ชื่อลูกค้า"
                        .Columns(1).HeaderText = "เลขที่การขาย"
                        .Columns(2).HeaderText = "วันที่ขายสินค้า"
                        .Columns(3).HeaderText = "ยอดการขายสินค้า"
                        ' Column 3 is the computed amount and is also the value summed into Lsum.
                        .Columns(3).DefaultCellStyle.Format = "#,##0.00"
                        .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Columns(4).HeaderText = "สถานะการชำระเงิน"
                        .Columns(5).HeaderText = "กำหนดชำระเงิน"
                        .Columns(6).Visible = False

                        ' Sorting is turned off so each grid row index matches its position in the
                        ' bound table's DefaultView, which update_cash relies on when it removes a
                        ' paid row.
                        .Columns(0).SortMode = DataGridViewColumnSortMode.NotSortable
                        .Columns(1).SortMode = DataGridViewColumnSortMode.NotSortable
                        .Columns(2).SortMode = DataGridViewColumnSortMode.NotSortable
                        .Columns(3).SortMode = DataGridViewColumnSortMode.NotSortable
                        .Columns(4).SortMode = DataGridViewColumnSortMode.NotSortable
                        .Columns(5).SortMode = DataGridViewColumnSortMode.NotSortable

                        ' Val reads each row's amount and adds it to the running total. The label
                        ' ends up showing the total of all rows.
                        For i = 0 To .RowCount - 1
                            total = total + Val(.Rows(i).Cells(3).Value)
                            Lsum.Text = total.ToString("#,##0.00")
                        Next
                    End With
                Else
                    Dr.Close()
                    dgvreportsale.DataSource = Nothing
                    Lsum.Text = "0.00"
                    MsgBox("ไม่มีข้อมูลค้างชำระเงิน", MsgBoxStyle.Information, "แจ้งการค้นหา")
                    Exit Sub
                End If
            End With
        Catch ex As Exception
            MsgBox("การค้นหายอดค้างชำระผิดพลาด", MsgBoxStyle.Exclamation, "แจ้งผลการทำงาน")
        End Try
    End Sub
    ''' <summary>
    ''' Same query and grid layout as showreportsale but with no filter beyond unpaid status and the
    ''' excluded member id. An empty result gives no message box.
    ''' </summary>
    Sub showreportsale_all()
        Try
            Dim total As Double = 0
            Dim dtreportsale As DataTable
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select m.member_name,s.run_id,s.pro_date,(sum(s.pro_sum) / count(s.pro_sum)) + ((sum(s.vat_cost) / count(s.vat_cost)) * sum(s.vat_type) / count(s.vat_type))," _
                            + "s.sale_pay,s.pay_date,s.member_id from sale s,member m where s.member_id=m.member_id And s.member_id <> '00000'" _
                            + " And s.sale_pay='ยังไม่ชำระเงิน'" _
                            + " group by m.member_name,s.run_id,s.pro_date,s.sale_pay,s.pay_date,s.member_id" _
                            + " order by s.run_id"
                Dr = .ExecuteReader
                If Dr.HasRows Then
                    dtreportsale = New DataTable
                    dtreportsale.Clear()
                    dtreportsale.Load(Dr)
                    Dr.Close()
                    With dgvreportsale
                        .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 9.75, FontStyle.Regular)
                        .DefaultCellStyle.Font = New Font("Tahoma", 9.75, FontStyle.Regular)
                        .DataSource = dtreportsale
                        .Columns(0).HeaderText = "ชื่อลูกค้า"
                        .Columns(1).HeaderText = "เลขที่การขาย"
                        .Columns(2).HeaderText = "วันที่ขายสินค้า"
                        .Columns(3).HeaderText = "ยอดการขายสินค้า"
                        .Columns(4).HeaderText = "สถานะการชำระเงิน"
                        .Columns(3).DefaultCellStyle.Format = "#,##0.00"
                        .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Columns(5).HeaderText = "กำหนดชำระเงิน"
                        .Columns(6).Visible = False

                        .Columns(0).SortMode = DataGridViewColumnSortMode.NotSortable
                        .Columns(1).SortMode = DataGridViewColumnSortMode.NotSortable
                        .Columns(2).SortMode = DataGridViewColumnSortMode.NotSortable
                        .Columns(3).SortMode = DataGridViewColumnSortMode.NotSortable
                        .Columns(4).SortMode = DataGridViewColumnSortMode.NotSortable
                        .Columns(5).SortMode = DataGridViewColumnSortMode.NotSortable

                        For i = 0 To .RowCount - 1
                            total = total + Val(.Rows(i).Cells(3).Value)
                            Lsum.Text = total.ToString("#,##0.00")
                        Next
                    End With
                Else
                    Dr.Close()
                    dgvreportsale.DataSource = Nothing
                    Lsum.Text = "0.00"
                End If
            End With
        Catch ex As Exception
            MsgBox("การค้นหายอดค้างชำระผิดพลาด", MsgBoxStyle.Exclamation, "แจ้งผลการทำงาน")
        End Try
    End Sub

    Private Sub Bprocess_report_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bprocess_report.Click
        showreportsale()

    End Sub

    ''' <summary>
    ''' Switching to search by sale number disables the customer lookup and enables a cleared sale
    ''' number box.
    ''' </summary>
    Private Sub Rrun_id_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rrun_id.CheckedChanged
        Bcusmember.Enabled = False
        Trun_id.Enabled = True
        Trun_id.Clear()
        Trun_id.Focus()

    End Sub

    ''' <summary>
    ''' Searching by customer uses the lookup button instead of the sale number box, so the box is
    ''' cleared and disabled.
    ''' </summary>
    Private Sub Rname_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rname.CheckedChanged
        Bcusmember.Enabled = True
        Trun_id.Clear()
        Trun_id.Enabled = False
    End Sub

    Private Sub Bprocess_report_all_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bprocess_report_all.Click
        showreportsale_all()

    End Sub
    ''' <summary>
    ''' Asks for confirmation using the selected row's sale number, and only on Yes marks it paid.
    ''' Errors here are ignored.
    ''' </summary>
    Private Sub CMS_cashnow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS_cashnow.Click
        Try
            If dgvreportsale.Rows.Count > 0 Then
                ' MessageBox.Show returns a DialogResult. Its Yes has the same numeric value as
                ' MsgBoxResult.Yes, so the comparison below holds.
                Dim ask As MsgBoxResult = MessageBox.Show("เปลี่ยนสถานะเป็นชำระเงิน เลขที่การขาย:" + dgvreportsale.CurrentRow.Cells(1).Value.ToString + "  ใช่หรือไม่?", "ยืนยันการทำรายการ", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
                If ask = MsgBoxResult.Yes Then
                    update_cash()
                    Exit Sub
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Marks every sale row with the selected run_id as paid inside a transaction. It then removes
    ''' that row from the grid's DataTable view and recomputes the total.
    ''' </summary>
    Sub update_cash()
        Try
            With Cmd
                ' Taken before the update so the same row is removed once the commit succeeds.
                Dim row As Integer = dgvreportsale.CurrentRow.Index
                Dim total As Double = 0

                ' The command must be enlisted in this transaction, as the code does below, or the
                ' connection rejects it while the transaction is open.
                Tr = Conn.BeginTransaction
                .CommandType = CommandType.Text
                .CommandText = "update sale set sale_pay = 'ชำระเงินแล้ว'" _
                        + "where run_id = ?"
                .Connection = Conn
                .Parameters.Clear()
                .Parameters.AddWithValue("@run_id", dgvreportsale.CurrentRow.Cells(1).Value.ToString)
                .Transaction = Tr
                .ExecuteNonQuery()
                ' After Commit the transaction's Connection becomes Nothing. An error later in
                ' this method therefore skips the Rollback in the handler.
                Tr.Commit()

                ' Removes the row from the view rather than requerying, and relies on the grid
                ' index equalling the view index, which the unsortable columns keep true.
                CType(dgvreportsale.DataSource, DataTable).DefaultView.Delete(row)

                For i = 0 To dgvreportsale.RowCount - 1
                    total = total + Val(dgvreportsale.Rows(i).Cells(3).Value)
                    Lsum.Text = total.ToString("#,##0.00")
                Next
                ' When the last row has been removed the loop above does not run, so the total is
                ' reset here.
                If dgvreportsale.RowCount < 1 Then
                    Lsum.Text = "0.00"
                End If

                MsgBox("บันทึกข้อมูลเสร็จสมบูรณ์แล้ว", MsgBoxStyle.Information, "แจ้งผลการทำงาน")

            End With
        Catch ex As Exception
            MsgBox("การบันทึกล้มเหลว : " & ex.Message, MsgBoxStyle.Exclamation, "แจ้งผิดพลาด")
            ' Rolls back only a transaction that is still live, which excludes a committed one and
            ' one left over from an earlier call.
            If Tr IsNot Nothing AndAlso Tr.Connection IsNot Nothing Then Tr.Rollback()
        End Try
    End Sub
    ''' <summary>
    ''' Updates the status bar clock on each tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        sslbltime1.Text = Now.ToLongTimeString()

    End Sub

    Private Sub PrnPreviewINV_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrnPreviewINV.Load

        With PrnPreviewINV
            .WindowState = FormWindowState.Maximized
            ' Zoom 1 shows the page at 100 percent.
            .PrintPreviewControl.Zoom = 1
        End With

    End Sub

    ''' <summary>
    ''' Draws a one-page invoice for the grid's current row. It reads the shop details from datashop
    ''' and the member address by the hidden member_id, draws the title, shop block, invoice number
    ''' and date, a bordered table with a single item line, the amount in figures and in Thai words,
    ''' and signature lines. Any exception stops drawing without a message.
    ''' </summary>
    Private Sub PrnDocINV_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrnDocINV.PrintPage

        Try

            Dim header() As String = {"ลำดับ", "รายการใบส่งของ/เลขที่", "กำหนดชำระเงิน", "จำนวนเงิน"}
            Dim title_top As Single = 50

            Dim side_margin As Single = 40
            Dim logo_left As Single = 0
            Dim title_left As Single = 0
            Dim logo_top As Single = 0

            ' The table body is drawn 10 rows of 29 units high, 290 in all, although only one item
            ' is written.
            Dim max_row As Integer = 10
            Dim line_high As Integer = 29
            ' Printer coordinates here are in hundredths of an inch, the same unit as
            ' PaperSize.Width, so page widths and positions below can be combined directly.
            Dim page_width As Integer = PrnDocINV.DefaultPageSettings.PaperSize.Width

            Dim strFontNomall As New System.Drawing.Font("Tahoma", 9, FontStyle.Regular, GraphicsUnit.Point)

            Dim strFontNomallTitle As New System.Drawing.Font("Tahoma", 10, FontStyle.Regular, GraphicsUnit.Point)
            Dim strFontBoldTitle As New System.Drawing.Font("Tahoma", 10, FontStyle.Bold, GraphicsUnit.Point)

            Dim strFontTitle As New System.Drawing.Font("Tahoma", 13, FontStyle.Bold, GraphicsUnit.Point)

            With e.Graphics

                ' Loads the first datashop row into the shop fields. If the query fails or returns
                ' nothing, those fields keep their earlier values.
                Try
                    With Cmd
                        .CommandType = CommandType.Text
                        .Parameters.Clear()
                        .Connection = Conn
                        .CommandText = "Select * From datashop"
                        Dr = .ExecuteReader
                        If Dr.HasRows Then
                            Dim dtdatashop As DataTable
                            dtdatashop = New DataTable
                            dtdatashop.Clear()
                            dtdatashop.Load(Dr)
                            Dr.Close()
                            Bsh_name = dtdatashop.Rows(0)("sh_name").ToString
                            Bsh_address = dtdatashop.Rows(0)("sh_address").ToString
                            Bsh_tel = dtdatashop.Rows(0)("sh_tel").ToString
                            Bsh_fax = dtdatashop.Rows(0)("sh_fax").ToString
                            Bsh_vat_no = dtdatashop.Rows(0)("sh_vat_no").ToString
                        Else
                            Dr.Close()
                        End If
                    End With
                Catch ex As Exception

                End Try

                Try
                    With Cmd
                        .CommandType = CommandType.Text
                        .Parameters.Clear()
                        .Connection = Conn
                        .CommandText = "Select member_address From member where member_id=?"
                        ' Hidden grid column 6 holds member_id. With no matching row,
                        ' member_address is left blank.
                        .Parameters.AddWithValue("@member_id", dgvreportsale.CurrentRow.Cells(6).Value.ToString)
                        Dr = .ExecuteReader
                        If Dr.HasRows Then
                            Dim dtmember As DataTable
                            dtmember = New DataTable
                            dtmember.Clear()
                            dtmember.Load(Dr)
                            Dr.Close()
                            member_address = dtmember.Rows(0)("member_address").ToString
                        Else
                            Dr.Close()
                            member_address = ""
                        End If
                    End With
                Catch ex As Exception

                End Try

                ' The title is drawn at y = 50, and the shop block starts lower at y = 90.
                logo_top = title_top
                logo_left = side_margin

                ' With the 40-unit side margin on both sides, this equals page_width / 2.
                ' PaperSize.Width is in hundredths of an inch, so 850 gives 425.
                Dim center = side_margin + (page_width - (side_margin * 2)) / 2
                Dim sflen = .MeasureString("ใบแจ้งหนี้", strFontTitle)
                title_left = center - sflen.Width / 2
                .DrawString("ใบแจ้งหนี้", strFontTitle, Brushes.Black, title_left, logo_top)

                logo_top = 90
                ' With a logo file next to the executable, the logo is drawn at y = 115 and the
                ' shop text is moved right by logo_wide. Without it the same text starts at the
                ' left margin.
                If IO.File.Exists(Application.StartupPath + "\logo.JPG") = True Then
                    .DrawImage(Image.FromFile(IO.Path.Combine(Application.StartupPath, "logo.JPG")), New Point(logo_left, logo_top + 25))

                    .DrawString(Bsh_name, strFontBoldTitle, Brushes.Black, logo_left + logo_wide, logo_top + 15)
                    .DrawString(Bsh_address, strFontNomallTitle, Brushes.Black, logo_left + logo_wide, logo_top + 40)

                    .DrawString("โทรศัพท์", strFontNomallTitle, Brushes.Black, logo_left + logo_wide, logo_top + 65)
                    .DrawString(Bsh_tel, strFontNomallTitle, Brushes.Black, logo_left + logo_wide + 65, logo_top + 65)
                    Dim sflen_bsh_tel As SizeF = .MeasureString(Bsh_tel, strFontNomallTitle)
                    Dim Bsh_telflen = sflen_bsh_tel.Width
                    ' The fax label is placed after the measured width of the phone number, so a
                    ' longer number pushes it right.
                    .DrawString("แฟกซ์", strFontNomallTitle, Brushes.Black, logo_left + logo_wide + 85 + Bsh_telflen, logo_top + 65)
                    .DrawString(Bsh_fax, strFontNomallTitle, Brushes.Black, logo_left + logo_wide + 135 + Bsh_telflen, logo_top + 65)
                    .DrawString("เลขประจำตัวผู้เสียภาษี", strFontBoldTitle, Brushes.Black, logo_left + logo_wide, logo_top + 90)
                    .DrawString(Bsh_vat_no, strFontNomallTitle, Brushes.Black, logo_left + logo_wide + 140, logo_top + 90)
                Else
                    .DrawString(Bsh_name, strFontBoldTitle, Brushes.Black, logo_left, logo_top + 15)
                    .DrawString(Bsh_address, strFontNomallTitle, Brushes.Black, logo_left, logo_top + 40)

                    .DrawString("โทรศัพท์", strFontNomallTitle, Brushes.Black, logo_left, logo_top + 65)
                    .DrawString(Bsh_tel, strFontNomallTitle, Brushes.Black, logo_left + 65, logo_top + 65)
                    Dim sflen_bsh_tel As SizeF = .MeasureString(Bsh_tel, strFontNomallTitle)
                    Dim Bsh_telflen = sflen_bsh_tel.Width
                    .DrawString("แฟกซ์", strFontNomallTitle, Brushes.Black, logo_left + 85 + Bsh_telflen, logo_top + 65)
                    .DrawString(Bsh_fax, strFontNomallTitle, Brushes.Black, logo_left + 135 + Bsh_telflen, logo_top + 65)
                    .DrawString("เลขประจำตัวผู้เสียภาษี", strFontBoldTitle, Brushes.Black, logo_left, logo_top + 90)
                    .DrawString(Bsh_vat_no, strFontNomallTitle, Brushes.Black, logo_left + 140, logo_top + 90)

                End If

                .DrawString("เลขที่", strFontBoldTitle, Brushes.Black, logo_left + 600, logo_top + 35)
                .DrawString("วันที่", strFontBoldTitle, Brushes.Black, logo_left + 606, logo_top + 60)


                ' The invoice number and date are measured so they can be right-aligned to the
                ' margin.
                Dim sfleninv = .MeasureString(dgvreportsale.CurrentRow.Cells(1).Value.ToString(), strFontNomallTitle)
                Dim flenleninv = sfleninv.Width
                Dim sflendateinv = .MeasureString(Now.Date().ToString("dd/MM/yyyy", dtth), strFontNomallTitle)
                Dim flendateinv = sflendateinv.Width

                ' Right edge sits at page_width minus 40. On 850-wide paper a 100-wide number
                ' starts at x = 710.
                .DrawString(dgvreportsale.CurrentRow.Cells(1).Value.ToString(), strFontNomallTitle, Brushes.Black, page_width - flenleninv - side_margin, logo_top + 35)
                ' The date is today's date in Thai culture, so its year follows the Thai Buddhist
                ' calendar.
                .DrawString(Now.Date().ToString("dd/MM/yyyy", dtth), strFontNomallTitle, Brushes.Black, page_width - flendateinv - side_margin, logo_top + 60)

                .DrawString("ชื่อลูกค้า", strFontBoldTitle, Brushes.Black, logo_left, logo_top + 140)
                .DrawString(dgvreportsale.CurrentRow.Cells(0).Value.ToString(), strFontNomallTitle, Brushes.Black, logo_left + 60, logo_top + 140)

                .DrawString("ที่อยู่", strFontBoldTitle, Brushes.Black, logo_left, logo_top + 170)
                .DrawString(member_address, strFontNomallTitle, Brushes.Black, logo_left + 60, logo_top + 170)

                ' The four column widths, 60 + 450 + 130 + 100, add up to the 740 used for the
                ' table's full width.
                Dim small_col_width As Integer = 60
                Dim large_col_width As Integer = 450
                Dim middle_col_width As Integer = 130
                Dim middle_col_width1 As Integer = 100

                logo_top = 300
                ' The table starts at y = 300, and its body ends at 300 + 290 = 590.
                Dim rectmain As New Rectangle(side_margin, logo_top, 740, line_high * max_row)
                Dim rect2 As New Rectangle(side_margin, logo_top, 740, 25)
                Dim rect3 As New Rectangle(side_margin, logo_top, small_col_width, line_high * max_row)
                Dim rect4 As New Rectangle(side_margin + small_col_width, logo_top, large_col_width, line_high * max_row)
                Dim rect5 As New Rectangle(side_margin + small_col_width + large_col_width, logo_top, middle_col_width, line_high * max_row)
                ' The amount column is drawn 11 rows tall so it also encloses the total row below
                ' the body.
                Dim rect5sum As New Rectangle(side_margin + small_col_width + large_col_width + middle_col_width, logo_top, middle_col_width1, line_high * (max_row + 1))
                ' The total row spans y = 590 to 619 across the full width.
                Dim rectsum As New Rectangle(side_margin, logo_top + line_high * max_row, 740, line_high * 1)
                .FillRectangle(Brushes.WhiteSmoke, rect2)
                .DrawRectangle(Pens.Black, rect3)
                .DrawRectangle(Pens.Black, rect4)
                .DrawRectangle(Pens.Black, rect5)
                .DrawRectangle(Pens.Black, rect5sum)
                .DrawRectangle(Pens.Black, rectsum)
                .DrawLine(Pens.Black, side_margin, logo_top, side_margin + 740, logo_top)
                .DrawLine(Pens.Black, side_margin, logo_top + 25, side_margin + 740, logo_top + 25)
                .DrawLine(Pens.Black, side_margin, logo_top + line_high * max_row, side_margin + 740, logo_top + line_high * max_row)


                .DrawString(header(0), strFontBoldTitle, Brushes.Black, side_margin + 10, logo_top + 3)
                .DrawString(header(1), strFontBoldTitle, Brushes.Black, side_margin + 220, logo_top + 3)
                .DrawString(header(2), strFontBoldTitle, Brushes.Black, side_margin + small_col_width + large_col_width + 18, logo_top + 3)
                .DrawString(header(3), strFontBoldTitle, Brushes.Black, side_margin + small_col_width + large_col_width + middle_col_width + 15, logo_top + 3)

                ' Text rows are offset 5 below the table top. The single item line sits at 305 +
                ' 30 = 335, inside the first body row.
                logo_top = 305

                ' Amount comes from grid column 3 and is printed both as a figure and, through
                ' ThaiBaht, as words.
                Dim amount As Double = CDbl(dgvreportsale.CurrentRow.Cells(3).Value.ToString)
                Dim amount_text As String = ThaiBaht(CDbl(dgvreportsale.CurrentRow.Cells(3).Value.ToString))
                ' The item number is always 1 because only the selected sale is printed.
                .DrawString("1", strFontNomallTitle, Brushes.Black, side_margin + 25, logo_top + 30)
                .DrawString("เลขที่ใบส่งของ " + dgvreportsale.CurrentRow.Cells(1).Value.ToString + "  (วันที่ " + dgvreportsale.CurrentRow.Cells(2).Value.ToString + ")", strFontNomallTitle, Brushes.Black, side_margin + small_col_width + 3, logo_top + 30)

                .DrawString(dgvreportsale.CurrentRow.Cells(5).Value.ToString, strFontNomallTitle, Brushes.Black, side_margin + small_col_width + large_col_width + 3, logo_top + 30)
                .DrawString(amount.ToString("#,##0.00"), strFontNomallTitle, Brushes.Black, side_margin + small_col_width + large_col_width + middle_col_width + 3, logo_top + 30)

                ' Placed at 305 + 290, just inside the total row that starts at 590.
                .DrawString("(ตัวอักษร)", strFontNomall, Brushes.Black, side_margin, logo_top + 3 + (line_high * max_row))
                .DrawString(amount_text.ToString, strFontBoldTitle, Brushes.Black, side_margin + 60, logo_top + (line_high * max_row))
                .DrawString("รวมสุทธิ", strFontBoldTitle, Brushes.Black, side_margin + small_col_width + large_col_width + 75, logo_top + (line_high * max_row))
                .DrawString(amount.ToString("#,##0.00"), strFontBoldTitle, Brushes.Black, side_margin + small_col_width + large_col_width + middle_col_width + 9, logo_top + (line_high * max_row))

                'บรรทัดสำหรับเงื่อนไขด้านล่างและลายเซ็น
                .DrawString("ลงชื่อ ................................. ผู้รับวางบิล                                ลงชื่อ ................................. ผู้วางบิล", strFontNomallTitle, Brushes.Black, side_margin + 50, logo_top + 60 + (line_high * max_row))

            End With

        Catch ex As Exception


        End Try


    End Sub
    ''' <summary>
    ''' The chosen printer's page settings are copied onto the document before the preview opens, so
    ''' PrintPage lays out for that paper.
    ''' </summary>
    Private Sub CMS_INV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS_INV.Click

        Try
            If PrnDlgINV.ShowDialog = Windows.Forms.DialogResult.OK Then
                PrnDocINV.DefaultPageSettings = PrnDlgINV.PrinterSettings.DefaultPageSettings
                PrnPreviewINV.ShowDialog()
            End If

        Catch ex As Exception
            MsgBox("การพิมพ์ผิดพลาด  " & ex.Message & vbCrLf & "กรุณาตรวจสอบให้แน่ใจว่าเครื่องพิมพ์ได้ถูกติดตั้งเรียบร้อยแล้ว", MsgBoxStyle.Critical, "แจ้งผลการพิมพ์")
        End Try


    End Sub

    ''' <summary>
    ''' Enables the invoice and mark-paid menu items only when the grid has rows, and shows the
    ''' current row's sale number in their captions.
    ''' </summary>
    Private Sub CMS_cash_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CMS_cash.Opening
        Try
            If dgvreportsale.RowCount > 0 Then
                CMS_INV.Enabled = True
                CMS_cashnow.Enabled = True
                CMS_INV.Text = "พิมพ์ใบแจ้งหนี้ เลขที่การขาย: " + dgvreportsale.CurrentRow.Cells(1).Value.ToString
                CMS_cashnow.Text = "เปลี่ยนสถานะเป็นชำระเงิน เลขที่การขาย: " + dgvreportsale.CurrentRow.Cells(1).Value.ToString
            Else
                CMS_INV.Enabled = False
                CMS_cashnow.Enabled = False
                CMS_INV.Text = "พิมพ์ใบแจ้งหนี้"
                CMS_cashnow.Text = "เปลี่ยนสถานะเป็นชำระเงิน"
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Copies every grid row into the dataset's dtPay table, adds the row count, the user and the
    ''' shop labels from frmMenu, then shows it in rptPay on a new report form. It does nothing when
    ''' the grid is empty.
    ''' </summary>
    Private Sub Bprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bprint.Click
        Try
            Dim dsshop As New dsquasato
            With dsshop
                If dgvreportsale.RowCount < 1 Then
                    Exit Sub
                End If
                ' The dataset was just created, so this only clears rows if it comes pre-filled.
                If .dtPay.Rows.Count > 0 Then
                    .dtPay.Clear()
                End If
                Dim dgvrowPay As DataGridViewRow
                For i = 0 To dgvreportsale.RowCount - 1
                    dgvrowPay = dgvreportsale.Rows(i)
                    ' Values are added in the column order of dtPay. Sale and due dates are
                    ' reformatted with the Thai culture, and the row count repeats on every row.
                    .dtPay.Rows.Add(dgvrowPay.Cells(0).Value.ToString, dgvrowPay.Cells(1).Value.ToString, CDate(dgvrowPay.Cells(2).Value).ToString("dd/MM/yyyy", dtth), dgvrowPay.Cells(3).Value.ToString, CDate(dgvrowPay.Cells(5).Value).ToString("dd/MM/yyyy", dtth), dgvreportsale.RowCount.ToString, login_name, frmMenu.Lshop_name.Text, frmMenu.Lshop_address.Text, frmMenu.Lshop_tel.Text)
                Next
            End With
            Dim rpt As New rptPay
            rpt.SetDataSource(dsshop)
            Dim frmrpt As New frmrptPay
            frmrpt.crvPay.ReportSource = rpt
            frmrpt.Show()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "แจ้งข้อผิดพลาด")
        End Try
    End Sub

End Class
