' Runs the sale screen's lookups and totals. A typed barcode or a search-list pick queries product
' through the shared Cmd, Conn and Dr objects, then either raises the quantity of a matching
' dgvsale line or appends a new line. Each of these ends in listsaletransaction, which recomputes
' line amounts, the sum, VAT and the baht text. showkeyword_no instead loads a saved sale by
' run_id into dgvsale2, and cal_price_for_find derives its VAT figures from the loaded total.
' Because Cmd and Dr are shared, each query clears the parameters first and closes the reader on
' both the rows and no-rows paths.
Imports System.Data.OleDb

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the saved sale whose run_id equals keywordno, joined to member for the customer name;
    ''' a Nothing argument is sent as an empty string. The date, seller, total, customer and VAT
    ''' fields come from the first row only, so the rows of one run_id are taken to share them. Any
    ''' exception, such as a pro_date that CDate cannot read or a non-numeric total, ends in the
    ''' retry message, and controls already set keep their new values.
    ''' </summary>
    Sub showkeyword_no(ByVal keywordno As String)
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select sale.*,member.member_name from sale,member where sale.member_id=member.member_id and run_id=?"
                ' OleDb placeholders are positional, so the name @run_id is only a label and the
                ' value binds to the single ?.
                .Parameters.AddWithValue("@run_id", If(keywordno, ""))
                Dr = .ExecuteReader
                If Dr.HasRows = True Then
                    Bsale_no.Enabled = True
                    dgvsale2.BringToFront()
                    dgvsale2.Visible = True
                    ' Lrunid changes only when Flagdgvsale is set, and ref_no only when Cref is
                    ' checked; both copy the search box text, not keywordno.
                    If Flagdgvsale = True Then Lrunid.Text = Tkeyword_no.Text
                    If Cref.Checked = True Then ref_no = Tkeyword_no.Text
                    Psale_no.Visible = False
                    Lsum.Text = ""
                    Dim d1 As New DataTable
                    d1.Clear()
                    ' Load consumes the reader, and it is closed at once so the shared Cmd can run
                    ' the next query.
                    d1.Load(Dr)
                    Dr.Close()
                    With dgvsale2
                        .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 9.75, FontStyle.Regular)
                        .DefaultCellStyle.Font = New Font("Tahoma", 9.75, FontStyle.Regular)
                        .DataSource = d1

                        ' The CDate result goes into a Text property, so it is turned back into
                        ' text in the current culture's date format.
                        Lsaledate.Text = CDate(d1.Rows(0).Item("pro_date").ToString)

                        Lsaler.Text = d1.Rows(0).Item("sale_name").ToString

                        ' The stored total is reformatted with separators, so 1234.5 shows as
                        ' 1,234.50; cal_price_for_find reads this text back later.
                        Tsum_sale.Text = CDbl(d1.Rows(0).Item("pro_sum").ToString).ToString("#,##0.00")

                        Tcusname.Text = d1.Rows(0).Item("member_name").ToString
                        Tcusid.Text = d1.Rows(0).Item("member_id").ToString

                        Tvat.Text = CDbl(d1.Rows(0).Item("vat_ratio").ToString).ToString("#,##0.00")
                        ' A vat_type of 0 selects Rvatin, the branch that takes VAT out of the
                        ' total. Any other value, including an empty one, selects Rvatout.
                        If d1.Rows(0).Item("vat_type").ToString = "0" Then
                            Rvatin.Checked = True
                        Else
                            Rvatout.Checked = True
                        End If
                        'ปิด Column
                        .Columns(0).Visible = False
                        ' Indexes 0 to 23 are positions in sale.* followed by member_name. Adding
                        ' or reordering sale columns shifts which fields are hidden or labelled.
                        ' With fewer than 24 columns the indexer throws, and the Catch shows the
                        ' retry message.
                        .Columns(1).Visible = False
                        .Columns(2).Visible = False

                        .Columns(3).Width = 100
                        .Columns(3).HeaderText = "รหัสสินค้า"
                        .Columns(4).Width = 105
                        .Columns(4).HeaderText = "กลุ่มสินค้า"
                        .Columns(5).Width = 370
                        .Columns(5).HeaderText = "รายการสินค้า"
                        .Columns(6).Width = 70
                        .Columns(6).HeaderText = "จำนวน"
                        .Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Columns(7).Width = 100
                        .Columns(7).HeaderText = "หน่วยนับ"
                        .Columns(8).Width = 100
                        .Columns(8).HeaderText = "ราคา/หน่วย"
                        .Columns(8).DefaultCellStyle.Format = "#,##0.00"
                        .Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Columns(8).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight

                        .Columns(9).Visible = False

                        .Columns(10).Width = 110
                        .Columns(10).HeaderText = "ราคารวม"
                        .Columns(10).DefaultCellStyle.Format = "#,##0.00"
                        .Columns(10).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Columns(10).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight

                        .Columns(11).Visible = False
                        .Columns(12).Visible = False
                        .Columns(13).Visible = False
                        .Columns(14).Visible = False
                        .Columns(15).Visible = False
                        .Columns(16).Visible = False
                        .Columns(17).Visible = False
                        .Columns(18).Visible = False
                        .Columns(19).Visible = False
                        .Columns(20).Visible = False
                        .Columns(21).Visible = False
                        .Columns(22).Visible = False
                        .Columns(23).Visible = False
                        ' Called after the header fields are set, because it reads Tsum_sale, Tvat
                        ' and the VAT radio buttons to fill the net, VAT, total and baht fields.
                        cal_price_for_find()
                    End With
                Else
                    Dr.Close()
                    ' Unbinding and hiding dgvsale2 lets the regular sale grid show again; header
                    ' fields from an earlier lookup keep their text.
                    dgvsale2.DataSource = Nothing
                    dgvsale2.Visible = False
                    dgvsale2.SendToBack()
                    MsgBox("ไม่มีข้อมูลรายการขายนี้", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
                End If
            End With
        Catch ex As Exception
            MsgBox("การค้นหารายการผิดพลาด กรุณาค้นหาอีกครั้ง", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Acts only while Bopen is disabled, which the exit handler also treats as a sale being open,
    ''' and only when the value in column 4 is above zero. It copies the code from column 1 into the
    ''' barcode box and runs the same lookup as a typed barcode.
    ''' </summary>
    Private Sub dgvsearchproduct_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvsearchproduct.CellDoubleClick
        If Bopen.Enabled = False Then
            If Val(dgvsearchproduct.CurrentRow.Cells(4).Value) > 0 Then
                Tbarcode.Text = dgvsearchproduct.CurrentRow.Cells(1).Value.ToString
                search_by_barcode()
            Else
                MsgBox("สินค้าหมด!!!           ", MsgBoxStyle.Exclamation, "แจ้งผลการทำงาน")
            End If
        Else
            MsgBox("กรุณาเปิดรายการขายใหม่", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
        End If
    End Sub
    ''' <summary>
    ''' Adds the current search-list product straight from the search grid's cells, with no database
    ''' query. A code already in the sale, compared trimmed and case-insensitively, gets one more
    ''' unit. Otherwise a new row is appended while the sale has fewer than 25 rows. For the stock
    ''' test, VB converts the column 4 text to a number, and non-numeric text throws.
    ''' </summary>
    Sub add_to_sale()
        If dgvsearchproduct.CurrentRow.Cells(4).Value.ToString > 0 Then
            For i = 0 To dgvsale.RowCount - 1
                If dgvsearchproduct.CurrentRow.Cells(1).Value.ToString.ToLower.Trim = dgvsale.Rows(i).Cells(1).Value.ToString.ToLower.Trim Then
                    dgvsale.Item(4, i).Value = Val(dgvsale.Item(4, i).Value) + 1
                    listsaletransaction()
                    Exit Sub
                End If
            Next
            If dgvsale.Rows.Count < 25 Then
                ' Cells are then filled by index in the layout used throughout: 0 line number
                ' (one-based), 1 code, 2 group, 3 name, 4 quantity, 5 type, 6 unit price, 7 a
                ' zero, 8 line total, 9 stock on hand, 10 unit cost, 11 line cost.
                dgvsale.Rows.Add("", "", "", "", "", "", "", "", "", "")
                Dim d As Integer = dgvsale.RowCount - 1
                dgvsale.Item(0, d).Value = d + 1
                dgvsale.Item(1, d).Value = dgvsearchproduct.CurrentRow.Cells("pro_code").Value.ToString
                dgvsale.Item(2, d).Value = dgvsearchproduct.CurrentRow.Cells(2).Value.ToString
                dgvsale.Item(3, d).Value = dgvsearchproduct.CurrentRow.Cells("pro_name").Value.ToString
                dgvsale.Item(5, d).Value = dgvsearchproduct.CurrentRow.Cells("pro_type").Value.ToString
                dgvsale.Item(6, d).Value = dgvsearchproduct.CurrentRow.Cells("pro_price_sale").Value.ToString
                dgvsale.Item(7, d).Value = "0"
                dgvsale.Item(8, d).Value = dgvsearchproduct.CurrentRow.Cells("pro_price_sale").Value.ToString
                dgvsale.Item(9, d).Value = dgvsearchproduct.CurrentRow.Cells("pro_qty").Value.ToString
                dgvsale.Item(10, d).Value = dgvsearchproduct.CurrentRow.Cells("pro_price_cost").Value.ToString
                dgvsale.Item(11, d).Value = dgvsearchproduct.CurrentRow.Cells("pro_price_cost").Value.ToString
                ' Quantity is written last, so the stock check in dgvsale_CellValueChanged already
                ' sees column 9 filled when it fires for column 4.
                dgvsale.Item(4, d).Value = "1"
                listsaletransaction()
            Else
                MsgBox("สินค้าไม่เกิน 25 รายการ", MsgBoxStyle.Exclamation, "แจ้งผลการทำงาน")
            End If
        Else
            MsgBox("ไม่มีสินค้าแล้ว", MsgBoxStyle.Information, "แจ้งเตือน")
        End If

    End Sub
    ''' <summary>
    ''' Recomputes every line and the sale totals from dgvsale: quantity times unit price into
    ''' column 8 and quantity times unit cost into column 11, then sums both. Val reads blank or
    ''' non-numeric cells as 0, so half-filled rows add nothing. Any exception, such as Tvat text
    ''' that CDbl cannot read, is swallowed and the totals already shown stay.
    ''' </summary>
    Sub listsaletransaction()
        Try
            With dgvsale
                Dim sum_total, total_nova, vat_value, vat_pro, total_value, cost_total As Double
                sum_total = 0
                vat_value = 0
                total_nova = 0
                total_value = 0
                vat_pro = 0
                cost_total = 0

                For i As Integer = 0 To .RowCount - 1
                    ' Quantity 3 at price 12.50 gives 37.5. Val stops at the first non-numeric
                    ' character, so a cell holding 1,250.00 reads as 1.
                    .Rows(i).Cells(8).Value = Val(.Rows(i).Cells(4).Value) * Val(.Rows(i).Cells(6).Value)
                    .Rows(i).Cells(11).Value = Val(.Rows(i).Cells(4).Value) * Val(.Rows(i).Cells(10).Value)
                    sum_total += Val(.Rows(i).Cells(8).Value)
                    cost_total += Val(.Rows(i).Cells(11).Value)
                    ' Rewritten on each pass, so only the last row's running sum remains. With no
                    ' rows these two boxes keep their old text, while the VAT fields below are
                    ' computed from zero.
                    Tsum_sale.Text = sum_total.ToString("#,##0.00")
                    txt_sum_cost.Text = cost_total.ToString("#,##0.00")
                Next
                If Rvatin.Checked = True Then
                    vat_pro = CDbl(Tvat.Text)
                    ' With VAT included, the VAT is taken out of the gross, dividing by 100 plus
                    ' the rate. At rate 7, a 107.00 sale gives 107 * 7 / 107 = 7.00 VAT and 100.00
                    ' before VAT.
                    vat_value = sum_total * vat_pro / (100 + vat_pro)
                    total_nova = sum_total - vat_value
                    Tsum_Novat.Text = total_nova.ToString("#,##0.00")
                    Tvat_value.Text = vat_value.ToString("#,##0.00")
                    Ttotal.Text = sum_total.ToString("#,##0.00")
                Else
                    Tsum_Novat.Text = sum_total.ToString("#,##0.00")
                    vat_pro = CDbl(Tvat.Text)
                    ' VAT is added on top here: at rate 7, a 100.00 sale gives 7.00 VAT and a
                    ' 107.00 total, while the net field shows the 100.00 sum.
                    vat_value = sum_total * vat_pro / 100
                    Tvat_value.Text = vat_value.ToString("#,##0.00")
                    total_value = sum_total + vat_value
                    Ttotal.Text = total_value.ToString("#,##0.00")
                End If
                ' The formatted total text, separators included, is what ThaiBaht receives.
                TThaiBaht.Text = ThaiBaht(Ttotal.Text)
            End With
        Catch ex As Exception

        End Try
        ' Kept in its own Try so the row count still updates when the calculation above fails.
        Try
            lblqty.Text = "[ " & dgvsale.RowCount.ToString & "  รายการ]"
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Gets net, VAT and grand total for a loaded sale from the Tsum_sale and Tvat text rather than
    ''' from grid rows. The text is converted to numbers implicitly, and each + here pairs a string
    ''' with a number, so it adds rather than concatenates. There is no Try around the calculation,
    ''' so non-numeric text throws to the caller, where showkeyword_no's Catch reports it.
    ''' </summary>
    Sub cal_price_for_find()
        Dim sum_total, total_nova, vat_value, total_value As Double
        sum_total = 0
        vat_value = 0
        total_nova = 0
        total_value = 0
        If Rvatin.Checked = True Then
            ' With Tsum_sale 1,070.00 and Tvat 7, VAT = 1070 * 7 / 107 = 70.00 and the net is
            ' 1,000.00.
            vat_value = Tsum_sale.Text * Tvat.Text / (100 + Tvat.Text)
            total_nova = Tsum_sale.Text - vat_value
            Tsum_Novat.Text = total_nova.ToString("#,##0.00")
            Tvat_value.Text = vat_value.ToString("#,##0.00")
            ' The total is the stored sum itself, copied as text so it keeps its existing format.
            Ttotal.Text = Tsum_sale.Text
            TThaiBaht.Text = ThaiBaht(Ttotal.Text)
        Else
            Tsum_Novat.Text = Tsum_sale.Text
            ' With Tsum_sale 1,000.00 and Tvat 7, VAT is 70.00 and Ttotal is 1,070.00, while the
            ' net field repeats the sum text.
            vat_value = Tsum_sale.Text * Tvat.Text / 100
            Tvat_value.Text = vat_value.ToString("#,##0.00")
            total_value = Tsum_sale.Text + vat_value
            Ttotal.Text = total_value.ToString("#,##0.00")
            TThaiBaht.Text = ThaiBaht(Ttotal.Text)
        End If
        Try
            ' Counts dgvsale2, the grid of the loaded sale, where listsaletransaction counts
            ' dgvsale.
            lblqty.Text = "[ " & dgvsale2.RowCount.ToString & "  รายการ]"
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Tbarcode_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Tbarcode.KeyPress
        ' Enter starts the lookup; other keys are typed into the box as usual.
        If e.KeyChar = ChrW(Keys.Enter) Then
            search_by_barcode()
        End If
    End Sub
    ''' <summary>
    ''' Looks up the typed code in product joined with groupproduct and uses only the first row
    ''' returned. A sale line with the same trimmed code gets one more unit; this match is
    ''' case-sensitive, unlike add_to_sale. Otherwise a line is appended while the sale has fewer
    ''' than 24 rows. On success the name and unit-price labels show the product, totals are
    ''' recomputed, and the box is cleared and refocused for the next scan.
    ''' </summary>
    Sub search_by_barcode()
        Dim row_sl As Integer = 0
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select p.pro_date,p.pro_code,g.grp_name,p.pro_name,p.pro_qty,p.pro_type,p.pro_price_sale,p.pro_price_cost From product p,groupproduct g where p.grp_id=g.grp_id AND p.pro_code=?"
                ' The box text is sent untrimmed, while the match against existing lines below
                ' trims both sides.
                .Parameters.AddWithValue("@pro_code", Tbarcode.Text)
                Dr = .ExecuteReader
                If Dr.HasRows = True Then
                    Dim d As New DataTable
                    d.Clear()
                    d.Load(Dr)
                    Dr.Close()
                    With dgvsale
                        For i As Integer = 0 To .RowCount - 1
                            If dgvsale.Rows(i).Cells(1).Value.ToString.Trim = Tbarcode.Text.Trim Then
                                dgvsale.Item(4, i).Value = Val(dgvsale.Item(4, i).Value) + 1
                                Lproname_sale.Text = d.Rows(0).Item("pro_name").ToString
                                ' A non-numeric price makes CDbl throw into the Catch, which
                                ' shows the search-error message.
                                Lprice_unit.Text = CDbl(d.Rows(0).Item("pro_price_sale").ToString).ToString("#,##0.00")
                                listsaletransaction()
                                Tbarcode.Clear()
                                Tbarcode.Focus()
                                Exit Sub
                            End If
                        Next

                        ' The limit here is fewer than 24 rows, while add_to_sale and
                        ' search_by_barcode_dblClick accept up to fewer than 25.
                        If dgvsale.Rows.Count < 24 Then
                            dgvsale.Rows.Add()
                            row_sl = dgvsale.RowCount - 1
                            dgvsale.Item(0, row_sl).Value = row_sl + 1
                            dgvsale.Item(1, row_sl).Value = d.Rows(0).Item("pro_code").ToString
                            ' Index 2 of the select list is g.grp_name, read by position rather
                            ' than by name.
                            dgvsale.Item(2, row_sl).Value = d.Rows(0).Item(2).ToString
                            dgvsale.Item(3, row_sl).Value = d.Rows(0).Item("pro_name").ToString
                            dgvsale.Item(5, row_sl).Value = d.Rows(0).Item("pro_type").ToString
                            dgvsale.Item(6, row_sl).Value = d.Rows(0).Item("pro_price_sale").ToString
                            dgvsale.Item(7, row_sl).Value = "0"
                            dgvsale.Item(8, row_sl).Value = d.Rows(0).Item("pro_price_sale").ToString
                            ' pro_qty becomes the stock limit in column 9, which
                            ' dgvsale_CellValueChanged checks quantities against.
                            dgvsale.Item(9, row_sl).Value = d.Rows(0).Item("pro_qty").ToString
                            dgvsale.Item(10, row_sl).Value = d.Rows(0).Item("pro_price_cost").ToString
                            dgvsale.Item(11, row_sl).Value = d.Rows(0).Item("pro_price_cost").ToString
                            dgvsale.Item(4, row_sl).Value = "1"
                            Lproname_sale.Text = d.Rows(0).Item("pro_name").ToString
                            Lprice_unit.Text = CDbl(d.Rows(0).Item("pro_price_sale").ToString).ToString("#,##0.00")
                            listsaletransaction()
                            Tbarcode.Clear()
                            Tbarcode.Focus()
                        Else
                            MsgBox("สินค้าไม่เกิน 24 รายการ", MsgBoxStyle.Exclamation, "แจ้งผลการทำงาน")
                        End If
                    End With
                Else
                    Dr.Close()
                    ' Button2 makes No the default. MessageBox.Show returns a DialogResult, and
                    ' comparing it with MsgBoxResult.Yes works because both enums give Yes the
                    ' value 6.
                    Dim result As MsgBoxResult = MessageBox.Show("ไม่พบรายการสินค้าที่คุณต้องการ กรุณาเลือกการทำรายการ" & vbNewLine & "กด [Yes] เพื่อต้องการเพิ่มข้อมูลสินค้าใหม่ หรือ" & vbNewLine & "กด [No] เพื่อต้องการยกเลิกการทำรายการ", "ยืนยันการทำรายการ", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                    If result = MsgBoxResult.Yes Then
                        ' add_from_sale is set before the product form opens. The main form is
                        ' hidden rather than closed, so it stays loaded meanwhile.
                        add_from_sale = True
                        Me.Hide()
                        frmallproduct.Show()
                        If result = MsgBoxResult.No Then
                        End If
                    End If
                    ' Runs whichever button was pressed, so the box is always left empty and
                    ' focused.
                    Tbarcode.Clear()
                    Tbarcode.Focus()
                End If
            End With
        Catch ex As Exception
            MsgBox("การค้นหาผิดพลาด", MsgBoxStyle.Exclamation, "แจ้งผลการทำงาน")
        End Try
    End Sub
    ''' <summary>
    ''' Follows search_by_barcode, but takes the code from column 1 of the current search-list row
    ''' instead of the barcode box. It compares that code untrimmed with the trimmed sale codes and
    ''' appends while the sale has fewer than 25 rows. It still clears and refocuses the barcode box
    ''' afterwards.
    ''' </summary>
    Sub search_by_barcode_dblClick()
        Dim row_sl As Integer = 0
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select p.pro_date,p.pro_code,g.grp_name,p.pro_name,p.pro_qty,p.pro_type,p.pro_price_sale,p.pro_price_cost From product p,groupproduct g where p.grp_id=g.grp_id AND p.pro_code=?"
                .Parameters.AddWithValue("@pro_code", dgvsearchproduct.CurrentRow.Cells(1).Value.ToString)
                Dr = .ExecuteReader
                If Dr.HasRows = True Then
                    Dim d As New DataTable
                    d.Clear()
                    d.Load(Dr)
                    Dr.Close()
                    With dgvsale
                        For i As Integer = 0 To .RowCount - 1
                            If dgvsale.Rows(i).Cells(1).Value.ToString.Trim = dgvsearchproduct.CurrentRow.Cells(1).Value.ToString Then
                                dgvsale.Item(4, i).Value = Val(dgvsale.Item(4, i).Value) + 1
                                Lproname_sale.Text = d.Rows(0).Item("pro_name").ToString
                                Lprice_unit.Text = CDbl(d.Rows(0).Item("pro_price_sale").ToString).ToString("#,##0.00")
                                listsaletransaction()
                                Tbarcode.Clear()
                                Tbarcode.Focus()
                                Exit Sub
                            End If
                        Next

                        If dgvsale.Rows.Count < 25 Then
                            dgvsale.Rows.Add()
                            row_sl = dgvsale.RowCount - 1
                            dgvsale.Item(0, row_sl).Value = row_sl + 1
                            dgvsale.Item(1, row_sl).Value = d.Rows(0).Item("pro_code").ToString
                            dgvsale.Item(2, row_sl).Value = d.Rows(0).Item(2).ToString
                            dgvsale.Item(3, row_sl).Value = d.Rows(0).Item("pro_name").ToString
                            dgvsale.Item(5, row_sl).Value = d.Rows(0).Item("pro_type").ToString
                            dgvsale.Item(6, row_sl).Value = d.Rows(0).Item("pro_price_sale").ToString
                            dgvsale.Item(7, row_sl).Value = "0"
                            dgvsale.Item(8, row_sl).Value = d.Rows(0).Item("pro_price_sale").ToString
                            dgvsale.Item(9, row_sl).Value = d.Rows(0).Item("pro_qty").ToString
                            dgvsale.Item(10, row_sl).Value = d.Rows(0).Item("pro_price_cost").ToString
                            dgvsale.Item(11, row_sl).Value = d.Rows(0).Item("pro_price_cost").ToString
                            dgvsale.Item(4, row_sl).Value = "1"
                            Lproname_sale.Text = d.Rows(0).Item("pro_name").ToString
                            Lprice_unit.Text = CDbl(d.Rows(0).Item("pro_price_sale").ToString).ToString("#,##0.00")
                            listsaletransaction()
                            Tbarcode.Clear()
                            Tbarcode.Focus()
                        Else
                            MsgBox("สินค้าไม่เกิน 25 รายการ", MsgBoxStyle.Exclamation, "แจ้งผลการทำงาน")
                        End If
                    End With
                Else
                    Dr.Close()
                    Dim result As MsgBoxResult = MessageBox.Show("ไม่พบรายการสินค้าที่คุณต้องการ กรุณาเลือกการทำรายการ" & vbNewLine & "กด [Yes] เพื่อต้องการเพิ่มข้อมูลสินค้าใหม่ หรือ" & vbNewLine & "กด [No] เพื่อต้องการยกเลิกการทำรายการ", "ยืนยันการทำรายการ", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                    If result = MsgBoxResult.Yes Then
                        add_from_sale = True
                        Me.Hide()
                        frmallproduct.Show()
                        If result = MsgBoxResult.No Then
                        End If
                    End If
                    Tbarcode.Clear()
                    Tbarcode.Focus()
                End If
            End With
        Catch ex As Exception
            MsgBox("การค้นหาผิดพลาด", MsgBoxStyle.Exclamation, "แจ้งผลการทำงาน")
        End Try
    End Sub
    ''' <summary>
    ''' Asks for confirmation only while a sale is open (Bopen disabled); answering No leaves the
    ''' form open.
    ''' </summary>
    Private Sub TS_main_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TS_main_exit.Click
        If Bopen.Enabled = False Then
            Dim result As MsgBoxResult = MessageBox.Show("ขณะนี้คุณได้เปิดทำรายการขายอยู่ ต้องการออกจากระบบการขายใช่หรือไม่", "ยืนยันการทำรายการ", _
                                                           MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If result = MsgBoxResult.Yes Then
                Me.Close()
            Else
            End If
        Else
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Each click opens a new, non-modal member form.
    ''' </summary>
    Private Sub TS_data_member_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TS_data_member.Click
        Dim mem As New frmmember
        mem.Show()
    End Sub

    Private Sub Tbarcode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tbarcode.TextChanged
    End Sub

    Private Sub Bbarcode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bbarcode.Click
        search_by_barcode()
    End Sub

    ''' <summary>
    ''' Reacts only to changes in quantity (4) or unit price (6). Rows are walked from the top, and
    ''' each row within stock recomputes the totals. The first row over stock gets quantity 0, a
    ''' warning and an exit, so later rows are not checked; for example, quantity 5 against stock 3
    ''' becomes 0. Setting that 0 raises this event again, and the nested pass finds the row within
    ''' stock.
    ''' </summary>
    Private Sub dgvsale_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvsale.CellValueChanged
        Try
            If dgvsale.RowCount > 0 And (e.ColumnIndex = 4 Or e.ColumnIndex = 6) Then
                For i As Integer = 0 To dgvsale.RowCount - 1
                    ' Both sides go through Val, so an empty stock cell reads as 0 and any
                    ' positive quantity on such a row counts as over stock.
                    If Val(dgvsale.Rows(i).Cells(4).Value) <= Val(dgvsale.Rows(i).Cells(9).Value) Then
                        listsaletransaction()
                        'สิ้นสุด กรณีสินค้ามีเพีบงพอ
                    Else
                        'กรณีสินค้าไม่พอ
                        dgvsale.Rows(i).Cells(4).Value = "0"
                        listsaletransaction()
                        'จบการทำงาน
                        MsgBox("จำนวนสินค้า: " & dgvsale.Rows(i).Cells(3).Value.ToString & " มีไม่เพียงพอต่อความต้องการ", MsgBoxStyle.Exclamation, "แจ้งผลการทำงาน")
                        Exit Sub
                    End If

                Next
            End If
        Catch EX As Exception
            ' Shows the exception's own text, unlike the fixed messages in the lookup routines.
            MsgBox(EX.Message, MsgBoxStyle.Exclamation, "แจ้งผลการทำงาน")
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Each click opens a new, non-modal quotation form.
    ''' </summary>
    Private Sub TS_Quotation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TS_Quotation.Click
        Dim Quo As New frmQuotation
        Quo.Show()
    End Sub

    Private Sub dgvcusmember_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvcusmember.CellContentClick

    End Sub

    ''' <summary>
    ''' Opens the print preview window maximized and at full-size zoom.
    ''' </summary>
    Private Sub PrnPreview3_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrnPreview3.Load
        With PrnPreview3
            .WindowState = FormWindowState.Maximized
            .PrintPreviewControl.Zoom = 1.0 ' 1=100%, 0.5 = 50%
        End With
    End Sub

End Class
