Imports System.Data.OleDb
Imports System.Globalization
Public Class frmBestSale
    ''' <summary>
    ''' The connection stays open for the form's lifetime: it is opened at Load and closed at
    ''' FormClosed. Cmd and Dr are reused by every refresh.
    ''' </summary>
    Dim Conn As New OleDbConnection
    Dim Cmd As New OleDbCommand
    Dim Dr As OleDbDataReader
    ''' <summary>
    ''' Under th-TH the long date shows Thai month names, and its default calendar puts the year 543
    ''' above the Gregorian one.
    ''' </summary>
    Dim dtth As New CultureInfo("th-TH")

    Private Sub frmBestSale_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With Conn
            ' Closing first lets Load reopen the connection with the current strconn even if it
            ' was left open.
            If .State = ConnectionState.Open Then .Close()
            .ConnectionString = strconn
            .Open()
        End With
        sslbldate1.Text = Now.Date.ToString("d MMMM yyyy", dtth)
        sslbluser1.Text = login_name
        Me.Text = program_name
        ' The default range runs from the first day of the current month to today.
        dtp_begin.Value = New Date(Now.Year, Now.Month, 1)
        dtp_end.Value = Now.Date
        showbestsale()
    End Sub

    Private Sub frmBestSale_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Conn.Close()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        sslbltime1.Text = Now.ToLongTimeString
    End Sub

    Private Sub Bprocess_report_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bprocess_report.Click
        showbestsale()
        ' showbestsale rebinds even when nothing matches, so a RowCount of 0 here means no sales
        ' in the range.
        If dgvbestsale.RowCount = 0 Then MsgBox("ไม่มีข้อมูลการขายในช่วงวันที่นี้", MsgBoxStyle.Information, "แจ้งการค้นหา")
    End Sub

    Sub showbestsale()
        Dim total As Double = 0
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                ' Name and unit go through max because Jet requires every non-grouped column to be
                ' aggregated. The five output columns are addressed by position below, so their
                ' order must stay. Rows sort by quantity, then amount, both descending.
                .CommandText = "Select pro_code,max(pro_name) AS pro_name,sum(pro_qty) AS qty,max(pro_type) AS pro_type,sum(pro_price) AS amount From sale" _
                            + " where pro_date BETWEEN ? AND ? group by pro_code order by sum(pro_qty) desc,sum(pro_price) desc"
                ' The ? placeholders are positional, so the begin date must be added before the
                ' end date. A begin date later than the end date matches nothing.
                .Parameters.AddWithValue("@date_begin", dtp_begin.Value.Date)
                .Parameters.AddWithValue("@date_end", dtp_end.Value.Date)
                Dr = .ExecuteReader
                Dim dtbestsale As New DataTable
                dtbestsale.Load(Dr)
                Dr.Close()
                With dgvbestsale
                    .DataSource = dtbestsale
                    .Columns(0).HeaderText = "รหัสสินค้า"
                    .Columns(1).HeaderText = "รายการสินค้า"
                    .Columns(1).FillWeight = 250
                    .Columns(2).HeaderText = "จำนวนที่ขาย"
                    .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    .Columns(3).HeaderText = "หน่วยนับ"
                    .Columns(4).HeaderText = "จำนวนเงิน"
                    .Columns(4).DefaultCellStyle.Format = "#,##0.00"
                    .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    ' The total is summed from the grid's amount cells after binding, with Val
                    ' reading each cell's numeric text.
                    For i = 0 To .RowCount - 1
                        total += Val(.Rows(i).Cells(4).Value)
                    Next
                End With
            End With
            ' Lsum is only reached on success. After an exception it keeps its previous text.
            Lsum.Text = total.ToString("#,##0.00")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ข้อผิดพลาด")
        End Try
    End Sub
End Class
