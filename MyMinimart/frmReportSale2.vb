Imports System.Data.OleDb
Imports System.Globalization
Public Class frmReportSale2
    ''' <summary>
    ''' Conn is opened in Load and closed in FormClosed. showreportsale and showcusmember share Cmd
    ''' and Dr, and each one clears Parameters before it builds its query.
    ''' </summary>
    Dim Conn As New OleDbConnection
    Dim Cmd As New OleDbCommand
    Dim Dr As OleDbDataReader
    ''' <summary>
    ''' Under th-TH, dates use Thai month names and the Buddhist-era year, which is the Gregorian
    ''' year plus 543. This covers the status-bar date and the dates sent to the printed report.
    ''' </summary>
    Dim dtth As New CultureInfo("th-TH")

    Private Sub frmReportSale2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With Conn
            ' The connection is closed first because an open connection cannot take a new
            ' ConnectionString.
            If .State = ConnectionState.Open Then .Close()
            .ConnectionString = strconn
            .Open()
        End With
        sslbldate1.Text = Now.Date.ToString("d MMMM yyyy", dtth)
        sslbluser1.Text = login_name
        Me.Text = program_name
        ' Both pickers start at today, so the first report loaded by Load covers only today's
        ' sales.
        dtp_begin.Value = Now.Date
        dtp_end.Value = Now.Date
        showreportsale()
    End Sub

    Private Sub frmReportSale2_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Conn.Close()
        ' Closing this report brings frmMain back into view.
        frmMain.Show()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        sslbltime1.Text = Now.ToLongTimeString
    End Sub

    Private Sub Bprocess_report_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bprocess_report.Click
        showreportsale()
        ' The empty-result message is shown only from the button. Load runs the same query but
        ' shows nothing when there are no rows.
        If dgvreportsale.RowCount = 0 Then MsgBox("ไม่มีข้อมูลการขายในช่วงวันที่นี้", MsgBoxStyle.Information, "แจ้งการค้นหา")
    End Sub

    Sub showreportsale()
        ' Slot 0 holds paid sales, slot 1 unpaid sales and slot 2 all sales. Each array has three
        ' slots to match the three rows of labels.
        Dim qty(2) As Integer
        Dim psale(2), pcost(2) As Double
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                ' Within a group, sum(x)/count(x) is the average of x. pro_sum therefore becomes
                ' avg(pro_sum) + avg(vat_cost) * avg(vat_type). For example, rows with pro_sum
                ' 100, vat_cost 7 and vat_type 1 give 107, while vat_type 0 gives 100.
                .CommandText = "Select s.run_id,s.pro_date,m.member_name,(sum(s.pro_sum) / count(s.pro_sum)) + ((sum(s.vat_cost) / count(s.vat_cost)) * sum(s.vat_type) / count(s.vat_type)) AS pro_sum," _
                            + "sum(s.price_cost_sum_total) / count(s.price_cost_sum_total) AS price_cost_sum_total,s.sale_pay" _
                            + " from sale s,member m where s.member_id=m.member_id And s.pro_date BETWEEN ? AND ?"
                ' OleDb binds "?" by position, so the values must be added in order: begin date,
                ' end date, then the member id. Using .Date drops the time, and BETWEEN includes
                ' both end days.
                .Parameters.AddWithValue("@date_begin", dtp_begin.Value.Date)
                .Parameters.AddWithValue("@date_end", dtp_end.Value.Date)
                If Rname.Checked = True Then
                    .CommandText &= " And s.member_id=?"
                    ' The member filter and its parameter are added together, so the placeholder
                    ' and its value stay in step.
                    .Parameters.AddWithValue("@member_id", Tcusid.Text.Trim)
                End If
                ' GROUP BY is appended only after the optional member condition, so the WHERE
                ' clause is already complete when it is added.
                .CommandText &= " group by s.run_id,s.pro_date,m.member_name,s.sale_pay order by s.run_id"
                Dr = .ExecuteReader
                Dim dtreportsale As New DataTable
                dtreportsale.Load(Dr)
                Dr.Close()
                With dgvreportsale
                    .DataSource = dtreportsale
                    .Columns(0).HeaderText = "เลขที่การขาย"
                    .Columns(1).HeaderText = "วันที่ขาย"
                    .Columns(1).DefaultCellStyle.Format = "dd/MM/yyyy"
                    .Columns(2).HeaderText = "ชื่อลูกค้า"
                    .Columns(3).HeaderText = "ยอดขาย"
                    .Columns(3).DefaultCellStyle.Format = "#,##0.00"
                    .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    .Columns(4).HeaderText = "ต้นทุน"
                    .Columns(4).DefaultCellStyle.Format = "#,##0.00"
                    .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    .Columns(5).HeaderText = "สถานะการชำระเงิน"
                    ' Any status text other than the exact paid text goes to slot 1. An empty cell
                    ' also goes to slot 1, because a DBNull value turns into an empty string.
                    For i = 0 To .RowCount - 1
                        ' 0 ชำระเงินแล้ว, 1 ยังไม่ชำระเงิน, 2 ทั้งหมด
                        Dim k As Integer = If(.Rows(i).Cells(5).Value.ToString = "ชำระเงินแล้ว", 0, 1)
                        ' Each row is added to its own slot and also to slot 2, so slot 2 is
                        ' always the sum of slots 0 and 1. For example, 3 paid rows and 2 unpaid
                        ' rows give counts of 3, 2 and 5.
                        For Each j In New Integer() {k, 2}
                            qty(j) += 1
                            ' The totals are taken from the grid cells and not from a second
                            ' query, so they match exactly the rows on screen.
                            psale(j) += Val(.Rows(i).Cells(3).Value)
                            pcost(j) += Val(.Rows(i).Cells(4).Value)
                        Next
                    Next
                End With
            End With
            ' In each array, the label at index j shows slot j.
            Dim Lq() As Label = {Lqty, Lqty1, Lqty2}
            Dim Ls() As Label = {Lsale, Lsale1, Lsale2}
            Dim Lc() As Label = {Lcost, Lcost1, Lcost2}
            Dim Lp() As Label = {Lprofit, Lprofit1, Lprofit2}
            For j = 0 To 2
                Lq(j).Text = qty(j).ToString
                Ls(j).Text = psale(j).ToString("#,##0.00")
                Lc(j).Text = pcost(j).ToString("#,##0.00")
                ' Profit is sales minus cost. For example, 1,070.00 - 800.00 gives 270.00.
                Lp(j).Text = (psale(j) - pcost(j)).ToString("#,##0.00")
            Next
        Catch ex As Exception
            ' If the query fails, the grid and the labels keep the values from the previous run.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ข้อผิดพลาด")
        End Try
    End Sub

    Private Sub Bcusmember_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bcusmember.Click
        ' The button stays disabled while the panel is open. Closing the panel or picking a member
        ' enables it again.
        Bcusmember.Enabled = False
        Pcusmember.Visible = True
        Pcusmember.BringToFront()
        Tkeywordcus.Focus()
        ' With an empty keyword, each pattern becomes "%%", which matches every member whose
        ' fields are not null.
        showcusmember(Tkeywordcus.Text)
    End Sub

    Private Sub BclosePcusmember_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BclosePcusmember.Click
        Bcusmember.Enabled = True
        Pcusmember.Visible = False
    End Sub

    Private Sub Tkeywordcus_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Tkeywordcus.KeyUp
        ' The search runs again on every key release, so the list narrows as the user types.
        showcusmember(Tkeywordcus.Text)
    End Sub

    Sub showcusmember(ByVal keywordcus As String)
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                ' The same keyword is matched against all three columns, and the three parameters
                ' are added in placeholder order.
                .CommandText = "Select member_id,member_name,member_shop From member where member_id like ? OR member_name like ? OR member_shop like ?"
                .Parameters.AddWithValue("@member_id", "%" & keywordcus & "%")
                .Parameters.AddWithValue("@member_name", "%" & keywordcus & "%")
                .Parameters.AddWithValue("@member_shop", "%" & keywordcus & "%")
                Dr = .ExecuteReader
                Dim dtsearch As New DataTable
                dtsearch.Load(Dr)
                Dr.Close()
                With dgvcusmember
                    .DataSource = dtsearch
                    .Columns(0).Width = 80
                    .Columns(0).HeaderText = "รหัสลูกค้า"
                    .Columns(1).Width = 130
                    .Columns(1).HeaderText = "ชื่อลูกค้า"
                    .Columns(2).HeaderText = "ชื่อร้านค้า/หน่วยงาน"
                End With
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ข้อผิดพลาด")
        End Try
    End Sub

    Private Sub dgvcusmember_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvcusmember.CellDoubleClick
        With dgvcusmember
            If .RowCount > 0 Then
                Tcusid.Text = .CurrentRow.Cells(0).Value.ToString
                Tcusname.Text = .CurrentRow.Cells(1).Value.ToString
                ' Choosing a member also switches the report to single-member mode, so the next
                ' report is filtered by Tcusid.
                Rname.Checked = True
                Bcusmember.Enabled = True
                Pcusmember.Visible = False
            End If
        End With
    End Sub

    Private Sub Bprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bprint.Click
        Try
            ' Nothing is printed when the grid has no rows.
            If dgvreportsale.RowCount < 1 Then
                Exit Sub
            End If
            Dim dsshop As New dsquasato
            ' The report's customer field shows the chosen member's name, or the text of the Rall
            ' option when all customers are selected.
            Dim customer As String = If(Rname.Checked, Tcusname.Text, Rall.Text)
            For i = 0 To dgvreportsale.RowCount - 1
                Dim r As DataGridViewRow = dgvreportsale.Rows(i)
                ' One dataset row is added for each grid row. The totals and the shop details are
                ' repeated in every row so the report can read them from any row. CDbl reads the
                ' "#,##0.00" label text back using the current culture.
                dsshop.dtReportSale2.Rows.Add(r.Cells(0).Value.ToString, CDate(r.Cells(1).Value).ToString("dd/MM/yyyy", dtth), r.Cells(2).Value.ToString, _
                    r.Cells(3).Value, r.Cells(4).Value, dgvreportsale.RowCount.ToString, login_name, frmMenu.Lshop_name.Text, frmMenu.Lshop_address.Text, frmMenu.Lshop_tel.Text, _
                    Lqty.Text, CDbl(Lsale.Text), CDbl(Lcost.Text), CDbl(Lprofit.Text), _
                    Lqty1.Text, CDbl(Lsale1.Text), CDbl(Lcost1.Text), CDbl(Lprofit1.Text), _
                    Lqty2.Text, CDbl(Lsale2.Text), CDbl(Lcost2.Text), CDbl(Lprofit2.Text), _
                    dtp_begin.Value.ToString("dd/MM/yyyy", dtth), dtp_end.Value.ToString("dd/MM/yyyy", dtth), customer)
            Next
            Dim rpt As New rptReportSale2
            ' The report is bound to the filled dataset before it is given to the viewer.
            rpt.SetDataSource(dsshop)
            Dim frmrpt As New frmrptReportSale2
            frmrpt.crvReportSale2.ReportSource = rpt
            ' Show is non-modal, so this form stays usable while the report is open.
            frmrpt.Show()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "แจ้งข้อผิดพลาด")
        End Try
    End Sub
End Class
