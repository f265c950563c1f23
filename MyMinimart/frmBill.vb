' A billing form that fills a line-item grid, keeps a running total with its amount in Thai words,
' and prints a receipt. Load opens the shared OleDb connection, seeds one row from frmFix and
' fills a lookup grid from the billdata table. Quantity or price edits go through cal_price, which
' updates the Ttotal text and the Baht field. Double-clicking an item cell shows the lookup panel,
' and choosing an entry copies its text into the bill row. Editing a lookup entry writes it back
' to billdata, and printing reads the grid, Ttotal and Baht to draw one or two copies per page.
Imports System.Data.OleDb
Public Class frmBill
#Region " Declaration "
    ''' <summary>
    ''' Opened in frmBill_Load and then shared by load_bill_data and dgvbill_data_CellEndEdit, so it
    ''' stays open for the life of the form.
    ''' </summary>
    Dim Conn As New OleDb.OleDbConnection
    ''' <summary>
    ''' One command object is reused for both the query and the update, which is why each user
    ''' clears Parameters before setting its own.
    ''' </summary>
    Dim Cmd As New OleDbCommand
    Dim da As OleDbDataAdapter
    Dim ds As New DataSet
    Dim dt As DataTable
    ''' <summary>
    ''' Kept as a field so the Catch in dgvbill_data_CellEndEdit can reach the transaction begun in
    ''' the Try.
    ''' </summary>
    Dim Tr As OleDbTransaction
    Dim Dr As OleDbDataReader
    Dim dten As New System.Globalization.CultureInfo("en-US")
    ''' <summary>
    ''' Used to format the printed date, and th-TH's default calendar is the Thai Buddhist one, so
    ''' the printed year differs from the Gregorian year.
    ''' </summary>
    Dim dtth As New System.Globalization.CultureInfo("th-TH")
    ''' <summary>
    ''' Words for the current total, set by cal_price and CMSbill_del_Click and read when the
    ''' receipt is printed.
    ''' </summary>
    Dim Baht As String
 
#End Region

    ''' <summary>
    ''' Runs once when the form opens. The connection must open before load_bill_data runs, because
    ''' that method only reads through Conn.
    ''' </summary>
    Private Sub frmBill_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' Closing first matters because ConnectionString cannot be changed while the
            ' connection is open.
            With Conn
                If .State = ConnectionState.Open Then
                    .Close()
                End If
                .ConnectionString = strconn
                .Open()
            End With
        Catch ex As Exception
            ' A failed connection ends the whole application after the message, not just this
            ' form.
            MsgBox("ไม่สามารถเชื่อมต่อฐานข้อมูลได้  " & ex.Message, MsgBoxStyle.Exclamation, "แจ้งผลการทำงาน")
            End
        End Try
        ' Starts with one row: number 1, quantity 1, and the unit price taken from
        ' frmFix.Tcost_cus.
        dgvBill.Rows.Add("1", "", "1", frmFix.Tcost_cus.Text, "")
        Call cal_price()
        Me.Text = program_name & MTname

        ' Fills the lookup grid shown in Pbill_data, so item names can be picked before the first
        ' double-click.
        load_bill_data()
    End Sub
    ''' <summary>
    ''' Splits the amount into baht and satang, spells each part with NumberToText, and joins them
    ''' with the baht and satang words. A zero satang part ends the text with the baht-only suffix.
    ''' </summary>
    Public Shared Function ThaiBaht(ByVal pAmount As Double) As String
        Dim str, FractionStr, IntegerStr, AmountStr As String
        ' Zero gets a fixed phrase, because NumberToText gives empty text for 0.
        If pAmount = 0 Then
            Return "ศูนย์บาทถ้วน"
        Else
            ' 1234.5 formats as "1234.50". The last two characters, "50", are the satang, and
            ' everything before the point, "1234", is the baht part. 0.5 keeps its "0" before
            ' the point.
            AmountStr = Format(pAmount, "###0.00")
            FractionStr = Mid(AmountStr, Len(AmountStr) - 1, 2)
            ' Cutting three characters drops both the point and the two satang digits.
            AmountStr = Mid(AmountStr, 1, Len(AmountStr) - 3)
            IntegerStr = NumberToText(AmountStr)
            ' The string "00" compares as the number 0, so whole amounts skip the satang words.
            If FractionStr <> 0 Then
                str = NumberToText(FractionStr)
            Else
                str = ""
            End If
            ' Only an empty satang part takes the baht-only suffix, so an amount such as 12.05
            ' keeps its satang text.
            If str.Trim = "" Then
                IntegerStr = IntegerStr & "บาทถ้วน"
            Else
                IntegerStr = IntegerStr & "บาท" & str & "สตางค์"
            End If
            Return IntegerStr
        End If
    End Function

    ''' <summary>
    ''' Walks the digits from right to left, maps each digit to its place word, and prepends each
    ''' piece. Passing through Double strips leading zeros, so satang "05" is spelled as 5.
    ''' </summary>
    Private Shared Function NumberToText(ByVal pAmount As Double) As String
        Dim ThaiNumber() As String = {"", "หนึ่ง", "สอง", "สาม", "สี่", "ห้า", "หก", "เจ็ด", "แปด", "เก้า", "สิบ"}
        Dim ThaiPos() As String = {"", "สิบ", "ร้อย", "พัน", "หมื่น", "แสน", "ล้าน"}
        Dim L, n, i As Integer
        Dim TextNumber, NumberStr As String
        Dim mynum As String
        NumberToText = ""
        NumberStr = pAmount.ToString
        L = Len(NumberStr)


        For i = 0 To L - 1
            ' Maps digit index i to a place: 0 is the units and 1 to 6 are tens up to millions.
            ' Above that the places repeat, so i=7 gives 1 (tens of millions) and i=12 gives 6
            ' again.
            n = i - 6 * ((i - 1) \ 6)
            mynum = Mid(NumberStr, Len(NumberStr) - i, 1)
            TextNumber = ""
            Select Case n
                Case 0
                    ' A trailing 1 in a number with more than one digit uses the special final-one
                    ' word. For 21, i=0 gives that word and i=1 gives the "ยี่" plus tens form,
                    ' read together as "ยี่สิบเอ็ด".
                    If mynum = "1" And L > 1 Then
                        TextNumber = "เอ็ด"
                    ElseIf mynum <> "0" Then
                        TextNumber = ThaiNumber(CInt(mynum))
                    End If
                Case 1
                    ' A 1 in the tens place is spoken as the tens word alone, with no "one" before
                    ' it.
                    If mynum = "1" Then
                        TextNumber = ThaiPos(n)
                    ElseIf mynum = "2" Then
                        TextNumber = "ยี่" & ThaiPos(n)
                    ElseIf mynum <> "0" Then
                        TextNumber = ThaiNumber(CInt(mynum)) & ThaiPos(n)
                    End If
                Case 2, 3, 4, 5
                    If mynum <> "0" Then
                        TextNumber = ThaiNumber(CInt(mynum)) & ThaiPos(n)
                    End If
                Case 6
                    ' The millions word is emitted even for a 0 digit, so that higher digits read
                    ' as multiples of a million. For 10000000, i=6 adds "ล้าน" and i=7 adds "สิบ",
                    ' which gives "สิบล้าน".
                    If mynum = "0" Then
                        TextNumber = "ล้าน"
                    ElseIf mynum = "1" And L - 1 > i Then
                        TextNumber = "เอ็ดล้าน"
                    Else
                        TextNumber = ThaiNumber(CInt(mynum)) & ThaiPos(n)
                    End If
            End Select
            ' Prepending builds the text in reading order, even though digits are visited from
            ' lowest to highest.
            NumberToText = TextNumber & NumberToText
        Next

    End Function
    ''' <summary>
    ''' Caps the grid at ten rows, which matches the ten-line body that PrnDocBill_PrintPage draws
    ''' (countline = 10).
    ''' </summary>
    Private Sub Badd_row_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Badd_row.Click
        If dgvBill.RowCount < 10 Then dgvBill.Rows.Add()
    End Sub

    ''' <summary>
    ''' Only the item column (index 1) opens the lookup panel. The other columns are edited in
    ''' place.
    ''' </summary>
    Private Sub dgvBill_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvBill.CellDoubleClick
        If dgvBill.RowCount > 0 Then
            If e.ColumnIndex = 1 Then
                Dim pos As Point
                pos = PointToClient(Cursor.Position)
                ' The panel is placed just right of the first column and level with the clicked
                ' row, taking each row as 22 pixels tall. For row 2 with a 23-pixel header, the Y
                ' value is 2*22+23+72 = 139.
                Pbill_data.Location = New System.Drawing.Point(DataGridViewTextBoxColumn1.Width + 1, dgvBill.CurrentCell.RowIndex * 22 + dgvBill.ColumnHeadersHeight + 72)
                Pbill_data.Visible = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Only quantity (column 2) and unit price (column 3) affect amounts. Item-name changes do not
    ''' recompute anything.
    ''' </summary>
    Private Sub dgvBill_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvBill.CellValueChanged
        If dgvBill.RowCount > 0 And (e.ColumnIndex = 2 Or e.ColumnIndex = 3) Then
            Call cal_price()
        End If
    End Sub
    ''' <summary>
    ''' Recomputes only the current row's amount, then sums column 4 over every row into Ttotal and
    ''' Baht. For rows of 3 × 25.50 and 100.00, the total shows "176.50".
    ''' </summary>
    Sub cal_price()
        Dim myprice As Double = 0
        Dim i As Integer
        With dgvBill
            ' Val reads only the leading number, so "1,200" counts as 1 and non-numeric text
            ' counts as 0.
            .CurrentRow.Cells(4).Value = Val(.CurrentRow.Cells(2).Value) * Val(.CurrentRow.Cells(3).Value)
        End With
        ' Ttotal and Baht are rewritten on each pass, so they end up holding the full sum. With no
        ' rows the loop does not run and the old values stay.
        For i = 0 To dgvBill.RowCount - 1
            myprice = myprice + Val(dgvBill.Rows(i).Cells(4).Value)
            Ttotal.Text = myprice.ToString("#,##0.00")
            Baht = ThaiBaht(myprice)
        Next
    End Sub
    Private Sub Bclose_Pbill_data_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bclose_Pbill_data.Click
        Pbill_data.Visible = False
    End Sub
    Private Sub Cbill_data_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Loads every billdata entry into the lookup grid. With no rows the grid keeps whatever it had
    ''' before.
    ''' </summary>
    Sub load_bill_data()
        Try
            Cmd.CommandType = CommandType.Text
            ' The shared Cmd may still hold the update's two parameters from a previous edit.
            Cmd.Parameters.Clear()
            With Cmd
                .Connection = Conn
                .CommandText = "Select Bid, Bdata From billdata"
                Dr = .ExecuteReader
                If Dr.HasRows Then
                    Dim Tb As New DataTable
                    Tb.Clear()
                    ' Load reads the whole result into the table, so the reader can be closed
                    ' straight after.
                    Tb.Load(Dr)
                    Dr.Close()
                    With dgvbill_data
                        .DataSource = Tb
                        ' Bid stays in the grid as column 0 but is hidden, so
                        ' dgvbill_data_CellEndEdit can still read it.
                        .Columns(0).Visible = False
                        .Columns(0).Width = 50
                    End With
                Else
                    Dr.Close()
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "แจ้งข้อผิดพลาด")
        End Try
    End Sub
    Private Sub dgvbill_data_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvbill_data.CellContentClick

    End Sub

    ''' <summary>
    ''' Copies the chosen lookup text (column 1) into the current bill row's item cell and closes
    ''' the panel. This does not trigger cal_price, because column 1 is not a price column.
    ''' </summary>
    Private Sub dgvbill_data_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvbill_data.CellDoubleClick
        dgvBill.CurrentRow.Cells(1).Value = dgvbill_data.CurrentRow.Cells(1).Value
        Pbill_data.Visible = False
    End Sub

    ''' <summary>
    ''' Writes an edited lookup entry straight back to billdata inside its own transaction, keyed by
    ''' the hidden Bid column.
    ''' </summary>
    Private Sub dgvbill_data_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvbill_data.CellEndEdit
        Try
            With Cmd
                Tr = Conn.BeginTransaction
                .CommandType = CommandType.Text
                ' OleDb binds "?" markers by position, so the parameters must be added as Bdata
                ' then Bid. Their names are not used for binding.
                .CommandText = "update billdata set Bdata=? where Bid=?"
                .Connection = Conn
                .Parameters.Clear()
                .Parameters.AddWithValue("@Bdata", dgvbill_data.CurrentRow.Cells(1).Value.ToString)
                .Parameters.AddWithValue("@Bid", dgvbill_data.CurrentRow.Cells(0).Value.ToString)
                ' The command must be enlisted in the transaction, because the connection has one
                ' pending.
                .Transaction = Tr
                .ExecuteNonQuery()
                Tr.Commit()
            End With
        Catch ex As Exception
            ' After a commit or rollback the transaction's Connection becomes Nothing. This check
            ' skips a transaction that is already finished, such as one left over from an earlier
            ' edit.
            If Tr IsNot Nothing AndAlso Tr.Connection IsNot Nothing Then Tr.Rollback()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "แจ้งข้อผิดพลาด")
        End Try
    End Sub
    '------------------------------------------------- Print ------------------------------------------------------------
    Private Sub Bprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bprint.Click
        Try
            ' Page settings from the chosen printer are copied onto the document before the
            ' preview, so layout uses that printer's paper size.
            If PrnDlgBill.ShowDialog() = Windows.Forms.DialogResult.OK Then
                PrnDocBill.DefaultPageSettings = PrnDlgBill.PrinterSettings.DefaultPageSettings
                PrnPreDlgBill.ShowDialog()
            End If
        Catch ex As Exception
            MsgBox("การพิมพ์ผิดพลาด  " & ex.Message & vbCrLf & "กรุณาตรวจสอบให้แน่ใจว่าเครื่องพิมพ์ได้ถูกติดตั้งเรียบร้อยแล้ว", MsgBoxStyle.Critical, "แจ้งผลการพิมพ์")
        End Try
    End Sub
    ''' <summary>
    ''' Draws the whole receipt. With copyID "0" it draws one copy; otherwise it draws two on the
    ''' same page, the second starting at Y=580 below a gray divider. Each copy has a company
    ''' header, the number and date, a customer line, a ten-line item table and a total row with the
    ''' words from Baht.
    ''' </summary>
    Private Sub PrnDocBill_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrnDocBill.PrintPage
        Try
            Dim labelX, posY, marginX, titleX, marginTop As Single
            Dim m_font10B, m_font10, m_font10I, m_font12B As Font
            Dim beginWide As Integer
            Dim countline As Integer
            Dim paperWidth As Integer
            Dim wide1, wide2, wide3, wide4, wide5, wide6, wide7, wide8, high As Integer
            Dim lineNumber, Mqty, itemName As String
            Dim unitPrice, amount As Double

            marginTop = 30.0F
            marginX = 40.0F
            labelX = 0.0F
            titleX = 0.0F
            posY = 0.0F
            countline = 10

            ' Paper width in hundredths of an inch is the basis for right-aligned and centred
            ' text.
            paperWidth = PrnDocBill.DefaultPageSettings.PaperSize.Width

            m_font10 = New Font("Tahoma", 10, FontStyle.Regular, GraphicsUnit.Point)
            m_font10I = New Font("Tahoma", 10, FontStyle.Italic, GraphicsUnit.Point)
            m_font10B = New Font("Tahoma", 10, FontStyle.Bold, GraphicsUnit.Point)
            m_font12B = New Font("Tahoma", 12, FontStyle.Bold, GraphicsUnit.Point)
            With e.Graphics


                labelX = marginX
                posY = marginTop
                beginWide = 6
                wide1 = 45
                wide2 = 450
                wide3 = 65
                wide4 = 95
                wide5 = 95
                ' Mqty_copy is the upper bound of the copy loop, so 0 draws one copy and 1 draws
                ' two.
                If copyID = "0" Then
                    Mqty_copy = 0
                Else
                    Mqty_copy = 1
                    .DrawString("ส่วนลูกค้า", m_font10I, Brushes.Black, paperWidth - marginX - .MeasureString("ส่วนลูกค้า", m_font10I).Width, posY + 18)
                    .DrawString("ส่วนร้านค้า", m_font10I, Brushes.Black, paperWidth - marginX - .MeasureString("ส่วนร้านค้า", m_font10I).Width, posY + 550 + 18)
                    ' The divider at Y=550 sits between the first copy, whose last line is drawn
                    ' at Y=506, and the second copy at Y=580. The two labels are drawn 18 points
                    ' below each copy's top.
                    .DrawLine(Pens.Gray, 0, CInt(posY + 520), paperWidth, CInt(posY + 520))
                End If
                For i = 0 To Mqty_copy
                    If i = 1 Then
                        posY = 580
                    End If
                    ' pro_client picks the folder the logo comes from. When the logo file exists,
                    ' the header text is shifted right by logo_wide so it clears the image.
                    If pro_client = False Then
                        If System.IO.File.Exists(Application.StartupPath & "\logo.JPG") Then
                            .DrawImage(Image.FromFile(IO.Path.Combine(Application.StartupPath, "logo.JPG")), New Point(marginX, posY + 30)) 'โลโก้และชื่อบริษัท สารบบบจ.
                            .DrawString(MTname, m_font10B, Brushes.Black, marginX + logo_wide, posY + 30)
                            .DrawString(MTaddress, m_font10B, Brushes.Black, marginX + logo_wide, posY + 48)
                            .DrawString("โทรศัพท์   " & MTtel & "   แฟกซ์   " & MTfax, m_font10B, Brushes.Black, marginX + logo_wide, posY + 66)
                        Else
                            .DrawString(MTname, m_font10B, Brushes.Black, marginX, posY + 30)
                            .DrawString(MTaddress, m_font10B, Brushes.Black, marginX, posY + 48)
                            .DrawString("โทรศัพท์   " & MTtel & "   แฟกซ์   " & MTfax, m_font10B, Brushes.Black, marginX, posY + 66)
                        End If
                    Else
                        If System.IO.File.Exists(PicPath & "\logo.JPG") Then
                            .DrawImage(Image.FromFile(IO.Path.Combine(PicPath, "logo.JPG")), New Point(marginX, posY + 30)) 'โลโก้และชื่อบริษัท สารบบบจ.
                            .DrawString(MTname, m_font10B, Brushes.Black, marginX + logo_wide, posY + 30)
                            .DrawString(MTaddress, m_font10B, Brushes.Black, marginX + logo_wide, posY + 48)
                            .DrawString("โทรศัพท์   " & MTtel & "   แฟกซ์   " & MTfax, m_font10B, Brushes.Black, marginX + logo_wide, posY + 66)
                        Else
                            .DrawString(MTname, m_font10B, Brushes.Black, marginX, posY + 30)
                            .DrawString(MTaddress, m_font10B, Brushes.Black, marginX, posY + 48)
                            .DrawString("โทรศัพท์   " & MTtel & "   แฟกซ์   " & MTfax, m_font10B, Brushes.Black, marginX, posY + 66)
                        End If
                    End If
                    .DrawString("เลขที่", m_font10B, Brushes.Black, labelX + 580, posY + 46)
                    .DrawString("วันที่", m_font10B, Brushes.Black, labelX + 586, posY + 66)
                    ' Measuring the number and date lets them be right-aligned to the right
                    ' margin.
                    Dim comidWide As Single = .MeasureString(frmFix.Trun_id.Text, m_font10).Width
                    Dim comdateWide As Single = .MeasureString(Now.Date.ToString("dd/MM/yyyy", dtth), m_font10).Width
                    .DrawString(frmFix.Trun_id.Text, m_font10, Brushes.Black, paperWidth - comidWide - marginX, posY + 46)
                    If Cnodate.Checked Then .DrawString(Now.Date.ToString("dd/MM/yyyy", dtth), m_font10, Brushes.Black, paperWidth - comdateWide - marginX, posY + 66)
                    ' Centres the title between the two margins.
                    titleX = marginX + ((paperWidth - (marginX * 2)) / 2) - (.MeasureString("ใบเสร็จรับเงิน", m_font12B).Width / 2)
                    ' For a width of 827 and margins of 40, the centre is 40 + 747/2 = 413.5, less
                    ' half the title width.
                    .DrawString("ใบเสร็จรับเงิน", m_font12B, Brushes.Black, titleX, posY) 'หัวเรื่อง
                    posY = posY + 95
                    'Table 'ชื่อลูกค้า-เบอร์ติดต่อ
                    wide6 = 230
                    wide7 = 240
                    wide8 = 280
                    high = 25
                    .DrawString(" ชื่อลูกค้า : " & frmFix.Tcus.Text, m_font10, Brushes.Black, marginX, posY + beginWide)
                    .DrawString(" เบอร์ติดต่อ : " & frmFix.Ttel.Text, m_font10, Brushes.Black, marginX + wide6 + wide7 + 20, posY + beginWide)
                    posY = posY + high + beginWide

                    'Table 'ที่ a สินค้า b จำนวน c ราคา d รวม
                    Dim recNumber As Rectangle = New Rectangle(marginX, posY, wide1, high)
                    ' Each rectangle starts at marginX with a widening span, so their right edges
                    ' form the column lines at 45, 495, 560, 655 and 750 past the margin.
                    Dim recName As Rectangle = New Rectangle(marginX, posY, wide1 + wide2, high)
                    Dim recMqty As Rectangle = New Rectangle(marginX, posY, wide1 + wide2 + wide3, high)
                    Dim recPric As Rectangle = New Rectangle(marginX, posY, wide1 + wide2 + wide3 + wide4, high)
                    Dim recTotal As Rectangle = New Rectangle(marginX, posY, wide1 + wide2 + wide3 + wide4 + wide5, high)

                    .FillRectangle(Brushes.LightGray, recNumber)
                    .FillRectangle(Brushes.LightGray, recName)
                    .FillRectangle(Brushes.LightGray, recMqty)
                    .FillRectangle(Brushes.LightGray, recPric)
                    .FillRectangle(Brushes.LightGray, recTotal)

                    .DrawRectangle(Pens.Black, recNumber)
                    .DrawRectangle(Pens.Black, recName)
                    .DrawRectangle(Pens.Black, recMqty)
                    .DrawRectangle(Pens.Black, recPric)
                    .DrawRectangle(Pens.Black, recTotal)

                    .DrawString("ที่", m_font10B, Brushes.Black, marginX + 12, posY + beginWide)
                    .DrawString("รายการ", m_font10B, Brushes.Black, marginX + 250, posY + beginWide)
                    .DrawString("จำนวน", m_font10B, Brushes.Black, marginX + 503, posY + beginWide)
                    .DrawString("หน่วยละ", m_font10B, Brushes.Black, marginX + 580, posY + beginWide)
                    .DrawString("จำนวนเงิน", m_font10B, Brushes.Black, marginX + 668, posY + beginWide)
                    posY = posY + high

                    ' The body boxes span all ten lines (250 high), whatever the number of grid
                    ' rows.
                    Dim recNumber1 As Rectangle = New Rectangle(marginX, posY, wide1, high * countline)
                    Dim recName1 As Rectangle = New Rectangle(marginX, posY, wide1 + wide2, high * countline)
                    Dim recMqty1 As Rectangle = New Rectangle(marginX, posY, wide1 + wide2 + wide3, high * countline)
                    Dim recPric1 As Rectangle = New Rectangle(marginX, posY, wide1 + wide2 + wide3 + wide4, high * countline)
                    Dim recTotal1 As Rectangle = New Rectangle(marginX, posY, wide1 + wide2 + wide3 + wide4 + wide5, high * countline)
                    .DrawRectangle(Pens.Black, recNumber1)
                    .DrawRectangle(Pens.Black, recName1)
                    .DrawRectangle(Pens.Black, recMqty1)
                    .DrawRectangle(Pens.Black, recPric1)
                    .DrawRectangle(Pens.Black, recTotal1)
                    ' 230+240+280 equals the 750 total of the column widths, so this box outlines
                    ' the whole body.
                    Dim recTableData As Rectangle = New Rectangle(marginX, posY, wide6 + wide7 + wide8, high * countline)
                    .DrawRectangle(Pens.Black, recTableData)
                    Dim heightDetail As Integer = 0
                    ' Item lines start 10 below the header row and step 22 each (high - 3). Ten
                    ' lines use 220 of the 250.
                    posY = posY + 10
                    For j = 0 To dgvBill.RowCount - 1
                        lineNumber = dgvBill.Rows(j).Cells(0).Value
                        itemName = dgvBill.Rows(j).Cells(1).Value
                        Mqty = dgvBill.Rows(j).Cells(2).Value
                        ' The implicit Double conversion turns an empty cell into 0. Text that
                        ' cannot convert throws, and the Catch below then shows the error message.
                        unitPrice = dgvBill.Rows(j).Cells(3).Value
                        amount = dgvBill.Rows(j).Cells(4).Value

                        .DrawString(lineNumber, m_font10, Brushes.Black, marginX + 12, posY + heightDetail)
                        .DrawString(itemName, m_font10, Brushes.Black, marginX + wide1 + 5, posY + heightDetail)
                        .DrawString(Mqty, m_font10, Brushes.Black, marginX + wide1 + wide2 + 5, posY + heightDetail)
                        .DrawString(unitPrice.ToString("#,##0.00"), m_font10, Brushes.Black, marginX + wide1 + wide2 + wide3 + 3, posY + heightDetail)
                        .DrawString(amount.ToString("#,##0.00"), m_font10, Brushes.Black, marginX + wide1 + wide2 + wide3 + wide4 + 3, posY + heightDetail)

                        heightDetail += high - 3
                    Next

                    ' This returns to the bottom edge of the body, undoing the 10 added before the
                    ' item lines.
                    posY = posY + (high * countline) - 10
                    Dim recPriceletter As Rectangle = New Rectangle(marginX, posY, wide1 + wide2 + wide3, high)
                    Dim recUnitPrice As Rectangle = New Rectangle(marginX, posY, wide1 + wide2 + wide3 + wide4, high)
                    Dim recTotalPrice As Rectangle = New Rectangle(marginX, posY, wide1 + wide2 + wide3 + wide4 + wide5, high)
                    Dim letterX As Single
                    ' Centres the amount in words across the first three columns, which span 560
                    ' points.
                    letterX = marginX + (CSng((wide1 + wide2 + wide3) / 2) - (.MeasureString(Baht, m_font10).Width / 2))

                    .DrawRectangle(Pens.Black, recPriceletter)
                    .DrawRectangle(Pens.Black, recUnitPrice)
                    .DrawRectangle(Pens.Black, recTotalPrice)

                    'Print Price letter(สรุปราคาเป็นตัวอักษร)
                    .DrawString("(" & Baht & ")", m_font10, Brushes.Black, letterX, posY + beginWide)
                    ' The total label sits inside the unit-price column, 60 left of its right
                    ' edge, next to the figure in the last column.
                    .DrawString("รวมเงิน", m_font10B, Brushes.Black, marginX + wide1 + wide2 + wide3 + wide4 - 60, posY + beginWide)
                    .DrawString(Ttotal.Text, m_font10B, Brushes.Black, marginX + wide1 + wide2 + wide3 + wide4 + 3, posY + beginWide)

                    'Sign
                    .DrawString("ลงชื่อ  ...................................  ผู้รับสินค้า", m_font10, Brushes.Black, marginX + 55, posY + 50)
                    ' Signatures and dates are placed 50 and 75 below the total row. For the first
                    ' copy this puts them at Y=481 and 506.
                    .DrawString("ลงชื่อ  ...................................  ผู้รับเงิน", m_font10, Brushes.Black, marginX + 400, posY + 50)
                    'Date

                    .DrawString("วันที่    ....../................../........", m_font10, Brushes.Black, marginX + 55, posY + 75)
                    .DrawString("วันที่    ....../................../........", m_font10, Brushes.Black, marginX + 400, posY + 75)
                Next
            End With
        Catch ex As Exception
            MsgBox("การทำรายการผิดพลาด โปรดตรวจสอบข้อมูล !!!", MsgBoxStyle.Critical, "แจ้งข้อผิดพลาด")
        End Try
    End Sub

    ''' <summary>
    ''' Opens the preview maximised at 100% zoom.
    ''' </summary>
    Private Sub PrnPreDlgBill_Load(ByVal sender As Object, ByVal e As EventArgs) Handles PrnPreDlgBill.Load
        With PrnPreDlgBill
            .WindowState = FormWindowState.Maximized
            .PrintPreviewControl.Zoom = 1
        End With
    End Sub

    ''' <summary>
    ''' Removes the current row, then recomputes.
    ''' </summary>
    Private Sub CMSbill_del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMSbill_del.Click
        Try
            If dgvBill.RowCount > 0 Then dgvBill.Rows.RemoveAt(dgvBill.CurrentRow.Index)
            ' This reset keeps the total at zero when no rows are left to sum.
            Ttotal.Text = "0.00" : Baht = ThaiBaht(0)
            Call cal_price()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Delete is enabled only when there is a row to remove.
    ''' </summary>
    Private Sub CMSbill_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CMSbill.Opening
        If dgvBill.RowCount > 0 Then CMSbill_del.Enabled = True Else CMSbill_del.Enabled = False
    End Sub

    Private Sub dgvBill_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvBill.CellContentClick

    End Sub
End Class
