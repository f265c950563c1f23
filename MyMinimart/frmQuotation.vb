' Maintains quotations in an OLE DB database through one form: a header of customer, shop and
' total fields plus a grid of line items. Each grid line is stored as its own Quotation row that
' carries the whole header, and all lines share one Qid. One connection, opened on load, and one
' reused command, transaction and reader serve every query, so each method resets the command's
' type, parameters and connection before use. Flag records whether Save follows Add, which gives a
' plain insert, or Edit, which deletes the old rows first. Picking a product or editing a quantity
' or price runs quotation_price, which refreshes the line total, VAT and the amount in words,
' while each handler switches the buttons between browse and edit modes.
Imports System.Data.OleDb
Imports System.Drawing

Partial Public Class frmQuotation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opened in frmQuotation_Load and left open; every command in the form runs on it.
    ''' </summary>
    Private Conn As New OleDbConnection
    ''' <summary>
    ''' Shared by all methods. OLE DB binds ? placeholders by position and ignores parameter names,
    ''' so each use clears Parameters and then adds values in placeholder order.
    ''' </summary>
    Private Cmd As New OleDbCommand
    ''' <summary>
    ''' Holds only the most recent transaction. After Commit or Rollback its Connection becomes
    ''' Nothing, which is what the catch blocks test before rolling back.
    ''' </summary>
    Private Tr As OleDbTransaction
    ''' <summary>
    ''' Reused reader; it must be closed before Cmd executes again on the same connection, since OLE
    ''' DB allows one open reader per connection.
    ''' </summary>
    Private Dr As OleDbDataReader
    ''' <summary>
    ''' True after Edit, False after Add or Cancel; Bsave_Click reads it to decide whether the
    ''' existing rows for Tno are deleted before inserting.
    ''' </summary>
    Dim Flag As Boolean

    Friend WithEvents dgvquotation As System.Windows.Forms.DataGridView
    Friend WithEvents Tto As System.Windows.Forms.TextBox
    Friend WithEvents Tname As System.Windows.Forms.TextBox
    Friend WithEvents Tshopname As System.Windows.Forms.TextBox
    Friend WithEvents Tvatno As System.Windows.Forms.TextBox
    Friend WithEvents Tregis As System.Windows.Forms.TextBox
    Friend WithEvents Taddress As System.Windows.Forms.TextBox
    Friend WithEvents Ttel As System.Windows.Forms.TextBox
    Friend WithEvents Tlife As System.Windows.Forms.TextBox
    Friend WithEvents Tsubmit As System.Windows.Forms.TextBox
    Friend WithEvents Tsum_sale As System.Windows.Forms.TextBox
    Friend WithEvents Tremark As System.Windows.Forms.TextBox
    Friend WithEvents Tsign As System.Windows.Forms.TextBox
    Friend WithEvents Tpos As System.Windows.Forms.TextBox
    Friend WithEvents TsumVat As System.Windows.Forms.TextBox
    Friend WithEvents Tvat_Value As System.Windows.Forms.TextBox
    Friend WithEvents TsumTotal As System.Windows.Forms.TextBox
    Friend WithEvents LThaiBaht As System.Windows.Forms.Label
    Friend WithEvents PrnDoc As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrnPreview As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrnDlg As System.Windows.Forms.PrintDialog
    Friend WithEvents Bprn As System.Windows.Forms.Button
    Friend WithEvents Baddrow As System.Windows.Forms.Button
    Friend WithEvents Tadd1 As System.Windows.Forms.TextBox
    Friend WithEvents Tadd2 As System.Windows.Forms.TextBox
    Friend WithEvents Tadd3 As System.Windows.Forms.TextBox
    Friend WithEvents Tno As System.Windows.Forms.TextBox
    Friend WithEvents Tdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Bsave As System.Windows.Forms.Button
    Friend WithEvents Bsearch As System.Windows.Forms.Button
    Friend WithEvents Badd As System.Windows.Forms.Button
    Friend WithEvents Bdel As System.Windows.Forms.Button
    Friend WithEvents Bedit As System.Windows.Forms.Button
    Friend WithEvents Bcancel As System.Windows.Forms.Button
    Friend WithEvents Psearch As System.Windows.Forms.Panel
    ''' <summary>
    ''' Intermediate grid bound to the line-item DataTable in showdatalist; its cells are then
    ''' copied into dgvquotation.
    ''' </summary>
    Friend WithEvents d1 As System.Windows.Forms.DataGridView
    Friend WithEvents Pquot_src As System.Windows.Forms.Panel
    Friend WithEvents Tquot_src As System.Windows.Forms.TextBox
    Friend WithEvents dgvquot_src As System.Windows.Forms.DataGridView
    Friend WithEvents RVat_in As System.Windows.Forms.RadioButton
    Friend WithEvents RVat_out As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' These columns are looked up by name in quotation_price, where pricesum is set to qty times
    ''' priceunit for the current row.
    ''' </summary>
    Friend WithEvents qty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents priceunit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pricesum As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' The connection is closed first if open because ConnectionString cannot be assigned while
    ''' open. The status labels are then filled, and the Cancel handler puts the form in browse mode
    ''' with only Add enabled.
    ''' </summary>
    Private Sub frmQuotation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With Conn
            If .State = ConnectionState.Open Then .Close()
            .ConnectionString = strconn
            .Open()
        End With
        sslbldate1.Text = Now.Date.ToString("d MMMM yyyy", dtth)
        sslbluser1.Text = login_name
        Me.Text = program_name
        Bcancel_Click(sender, e)
    End Sub

#Region "ปุ่มว่าง"

    ''' <summary>
    ''' Starts a new quotation: edit mode with Flag False, an empty grid, shop details reloaded from
    ''' datashop, and the next quotation number.
    ''' </summary>
    Private Sub Badd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Badd.Click


        Flag = False
        enable_txt()
        clear_form()


        Badd.Enabled = False
        Bsave.Enabled = True
        Bdel.Enabled = False
        Bedit.Enabled = False
        Bcancel.Enabled = True
        Bprn.Enabled = False
        Baddrow.Enabled = True
        showdatashop()

        With Cmd
            Dim no As Integer
            .CommandType = CommandType.Text
            .Parameters.Clear()
            .Connection = Conn

            ' The next number is MAX(Qid) plus one, zero-padded to five digits: a maximum of 41
            ' gives "00042", and an empty table (MAX is DBNull) gives "00001". The scalar is run a
            ' second time in the Else branch to read the value.
            .CommandText = "SELECT MAX(Qid) FROM Quotation"
            If IsDBNull(.ExecuteScalar) Then
                no = 1
                Tno.Text = no.ToString("00000")
            Else
                no = CInt(.ExecuteScalar) + 1
                Tno.Text = no.ToString("00000")
            End If
        End With
    End Sub

    ''' <summary>
    ''' Fills the shop fields from the first datashop row only; if the table is empty the boxes keep
    ''' whatever they held. Errors are reported in a message box, not rethrown.
    ''' </summary>
    Sub showdatashop()
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select sh_owner,sh_name,sh_regis,sh_vat_no,sh_address,sh_tel From datashop"
                Dr = .ExecuteReader
                If Dr.Read Then
                    Tname.Text = Dr("sh_owner").ToString
                    Tshopname.Text = Dr("sh_name").ToString
                    Tregis.Text = Dr("sh_regis").ToString
                    Tvatno.Text = Dr("sh_vat_no").ToString
                    Taddress.Text = Dr("sh_address").ToString
                    Ttel.Text = Dr("sh_tel").ToString
                End If
                Dr.Close()
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ข้อผิดพลาด")
        End Try
    End Sub

    ''' <summary>
    ''' Returns to browse mode without clearing any field, so the displayed quotation stays visible
    ''' but read-only.
    ''' </summary>
    Private Sub Bcancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bcancel.Click
        Flag = False

        disable_txt()


        Badd.Enabled = True
        Bsave.Enabled = False
        Bdel.Enabled = False
        Bedit.Enabled = False
        Bcancel.Enabled = False
        Bprn.Enabled = False
        Baddrow.Enabled = False
    End Sub

#End Region

#Region "ลบการขาย"

    Private Sub Bdel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bdel.Click
        del_quotation()
    End Sub

    ''' <summary>
    ''' After a Yes answer, deletes every Quotation row whose Qid equals Tno.Text, which removes all
    ''' line rows of that quotation at once. Button states are left as they were.
    ''' </summary>
    Sub del_quotation()
        Dim ans As MsgBoxResult
        ans = MsgBox("คุณต้องการลบใบเสนอราคาเลขที่ : " + Tno.Text + " ใช่หรือไม่?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, _
           "โปรดยืนยันการลบข้อมูล")
        If ans = MsgBoxResult.Yes Then
            Try
                With Cmd
                    Tr = Conn.BeginTransaction
                    .CommandType = CommandType.Text
                    .CommandText = "delete from Quotation where Qid = ?"
                    .Connection = Conn
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@Qid", Tno.Text)
                    .Transaction = Tr
                    .ExecuteNonQuery()
                    Tr.Commit()
                    disable_txt()
                    MsgBox("ลบข้อมูลเสร็จสมบูรณ์แล้ว", MsgBoxStyle.Information, "แจ้งผลการทำงาน")

                End With
            Catch ex As Exception
                If Tr IsNot Nothing AndAlso Tr.Connection IsNot Nothing Then Tr.Rollback()
                MsgBox("หมายเลขผิดพลาด  (" & Err.Number & ");" & ex.Message & "การลบข้อมูลผิดพลาด", _
                MsgBoxStyle.Information, _
                "แจ้งข้อผิดพลาด")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Runs the same delete as del_quotation but with no confirmation or success message.
    ''' Bsave_Click calls it in edit mode so that the re-inserted rows replace the old set instead
    ''' of adding to it.
    ''' </summary>
    Sub del_update()
        Try
            With Cmd
                Tr = Conn.BeginTransaction
                .CommandType = CommandType.Text
                .CommandText = "delete from Quotation where Qid = ?"
                .Connection = Conn
                .Parameters.Clear()
                .Parameters.AddWithValue("@Qid", Tno.Text)
                .Transaction = Tr
                .ExecuteNonQuery()
                Tr.Commit()
                disable_txt()

            End With
        Catch ex As Exception
            If Tr IsNot Nothing AndAlso Tr.Connection IsNot Nothing Then Tr.Rollback()
            MsgBox("หมายเลขผิดพลาด  (" & Err.Number & ");" & ex.Message & "การลบข้อมูลผิดพลาด", _
            MsgBoxStyle.Information, _
            "แจ้งข้อผิดพลาด")
        End Try
    End Sub

    ''' <summary>
    ''' Runs the same delete but leaves the text boxes alone. It is called after a failed save to
    ''' remove every row with this Qid, including rows already committed earlier in the insert loop.
    ''' </summary>
    Sub del_save_error()
        Try
            With Cmd
                Tr = Conn.BeginTransaction
                .CommandType = CommandType.Text
                .CommandText = "delete from Quotation where Qid = ?"
                .Connection = Conn
                .Parameters.Clear()
                .Parameters.AddWithValue("@Qid", Tno.Text)
                .Transaction = Tr
                .ExecuteNonQuery()
                Tr.Commit()

            End With
        Catch ex As Exception
            If Tr IsNot Nothing AndAlso Tr.Connection IsNot Nothing Then Tr.Rollback()
            MsgBox("หมายเลขผิดพลาด  (" & Err.Number & ");" & ex.Message & "การลบข้อมูลผิดพลาด", _
            MsgBoxStyle.Information, _
            "แจ้งข้อผิดพลาด")
        End Try
    End Sub

#End Region

#Region "ค้นหารายการ"

    Private Sub PBcancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBcancel.Click
        Psearch.Visible = False
        Bsearch.Enabled = True
    End Sub

    Private Sub PBsearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' A non-empty TsumTotal is taken as the sign that a quotation is loaded, which enables edit,
    ''' delete and print; otherwise only Add stays enabled.
    ''' </summary>
    Sub even_bttn_search()
        If TsumTotal.Text <> "" Then
            Badd.Enabled = True
            Bsave.Enabled = False
            Bdel.Enabled = False
            Bedit.Enabled = True
            Bcancel.Enabled = False
            Bprn.Enabled = True
            Baddrow.Enabled = True
            Bdel.Enabled = True
        Else
            Badd.Enabled = True
            Bsave.Enabled = False
            Bdel.Enabled = False
            Bedit.Enabled = False
            Bcancel.Enabled = False
            Bprn.Enabled = False
            Baddrow.Enabled = False
        End If
    End Sub
#End Region

#Region "เปิดฟอร์มสำหรับค้นหา"

    ''' <summary>
    ''' Shows the quotation search panel; the selected row of dgvquot_src is what showdata and
    ''' showdatalist read.
    ''' </summary>
    Private Sub Bsearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bsearch.Click
        Pquot_src.Visible = True
        Tquot_src.Focus()
    End Sub
#End Region

#Region "Show data"
    ''' <summary>
    ''' Loads the header fields for the quotation selected in dgvquot_src. Every line row repeats
    ''' the header, so only row 0 of the result is used. It requires a current row in dgvquot_src,
    ''' and nothing here catches exceptions, so a missing row or a null Qdate throws to the caller.
    ''' </summary>
    Sub showdata()

        With Cmd
            .CommandType = CommandType.Text
            .Parameters.Clear()
            .Connection = Conn
            .CommandText = "Select Qid,Qdate,Qadd1,Qadd2,Qadd3,Qto,Qname,Qshopname,Qregis,Qvatno,Qaddress,Qtel,Qsum_sale,Qvat,Qsumvat,Qtotal,Qthaibaht,Qlife,Qsubmit,Qremark,Qsign,Qpos From quotation where Qid=?"
            .Parameters.AddWithValue("@Qid", dgvquot_src.CurrentRow.Cells(0).Value.ToString)
            Dr = .ExecuteReader

            If Dr.HasRows Then
                Dim dt As New DataTable
                dt.Clear()
                ' Load consumes the reader, and it is then closed explicitly so Cmd can run again.
                dt.Load(Dr)
                Dr.Close()
                Tno.Text = dt.Rows(0)("Qid").ToString
                Tdate.Value = dt.Rows(0)("Qdate")
                Tadd1.Text = dt.Rows(0)("Qadd1").ToString
                Tadd2.Text = dt.Rows(0)("Qadd2").ToString
                Tadd3.Text = dt.Rows(0)("Qadd3").ToString
                Tto.Text = dt.Rows(0)("Qto").ToString
                Tname.Text = dt.Rows(0)("Qname").ToString
                Tshopname.Text = dt.Rows(0)("Qshopname").ToString
                Tregis.Text = dt.Rows(0)("Qregis").ToString
                Tvatno.Text = dt.Rows(0)("Qvatno").ToString
                Taddress.Text = dt.Rows(0)("Qaddress").ToString
                Ttel.Text = dt.Rows(0)("Qtel").ToString
                Tsum_sale.Text = dt.Rows(0)("Qsum_sale").ToString
                Tvat_Value.Text = dt.Rows(0)("Qvat").ToString
                TsumVat.Text = dt.Rows(0)("Qsumvat").ToString
                TsumTotal.Text = dt.Rows(0)("Qtotal").ToString
                LThaiBaht.Text = dt.Rows(0)("Qthaibaht").ToString
                Tlife.Text = dt.Rows(0)("Qlife").ToString
                Tsubmit.Text = dt.Rows(0)("Qsubmit").ToString
                Tremark.Text = dt.Rows(0)("Qremark").ToString
                Tsign.Text = dt.Rows(0)("Qsign").ToString
                Tpos.Text = dt.Rows(0)("Qpos").ToString

                Psearch.Visible = False
                Bsearch.Enabled = True
            Else
                ' With no match the grid and TsumTotal are cleared, which even_bttn_search then
                ' reads as nothing loaded.
                Dr.Close()
                dgvquotation.DataSource = Nothing
                TsumTotal.Clear()
                dgvquotation.Rows.Clear()
            End If
        End With
    End Sub

    ''' <summary>
    ''' Loads the line items, one result row per stored line, with Q1 to Q6 mapping to the first six
    ''' grid columns. The DataTable is bound to d1 and copied cell by cell into dgvquotation, which
    ''' is left unbound so its Rows.Add and RemoveAt keep working.
    ''' </summary>
    Sub showdatalist()


        With Cmd
            .CommandType = CommandType.Text
            .Parameters.Clear()
            .Connection = Conn
            .CommandText = "Select Q1,Q2,Q3,Q4,Q5,Q6 From quotation where Qid=?"
            .Parameters.AddWithValue("@Qid", dgvquot_src.CurrentRow.Cells(0).Value.ToString)
            Dr = .ExecuteReader

            If Dr.HasRows Then
                Dim dt As New DataTable
                dt.Clear()
                dt.Load(Dr)
                Dr.Close()


                With d1
                    .DataSource = dt

                    dgvquotation.Rows.Clear()

                    ' The row count is taken from d1, so each bound row yields one grid line in
                    ' the same order.
                    For j As Integer = 0 To .RowCount - 1
                        dgvquotation.Rows.Add()
                        dgvquotation.Rows(j).Cells(0).Value = d1.Rows(j).Cells(0).Value.ToString
                        dgvquotation.Rows(j).Cells(1).Value = d1.Rows(j).Cells(1).Value.ToString
                        dgvquotation.Rows(j).Cells(2).Value = d1.Rows(j).Cells(2).Value.ToString
                        dgvquotation.Rows(j).Cells(3).Value = d1.Rows(j).Cells(3).Value.ToString
                        dgvquotation.Rows(j).Cells(4).Value = d1.Rows(j).Cells(4).Value.ToString
                        dgvquotation.Rows(j).Cells(5).Value = d1.Rows(j).Cells(5).Value.ToString
                    Next
                End With

            Else
                Dr.Close()
                d1.DataSource = Nothing
            End If
        End With
    End Sub
#End Region

#Region "แก้ไขรายละเอียดร้าน"

    ''' <summary>
    ''' Sets Flag so the next save deletes and rewrites this quotation's rows. Tno is editable too,
    ''' and the delete uses the Tno value at save time.
    ''' </summary>
    Private Sub Bedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bedit.Click
        Flag = True
        enable_txt()

        Badd.Enabled = False
        Bdel.Enabled = False
        Bedit.Enabled = False
        Bsave.Enabled = True
        Bprn.Enabled = False
        Bcancel.Enabled = True
        Baddrow.Enabled = True
    End Sub
#End Region

#Region "บันทึก"

    ''' <summary>
    ''' Saves one Quotation row per grid line, each carrying the full header plus that line's first
    ''' six cells; three lines give three rows that share one Qid. An empty grid inserts no rows.
    ''' </summary>
    Private Sub Bsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bsave.Click
        If Flag = True Then del_update()
        Try
            For i As Integer = 0 To dgvquotation.RowCount - 1
                With Cmd
                    ' Each line is inserted and committed in its own transaction, so a failure
                    ' part way through leaves the earlier lines committed until del_save_error
                    ' removes them.
                    Tr = Conn.BeginTransaction
                    .CommandType = CommandType.Text
                    ' There are 28 placeholders: 22 header values followed by Q1 to Q6, added
                    ' below in exactly that order.
                    .CommandText = "Insert Into Quotation (Qid,Qdate,Qadd1,Qadd2,Qadd3,Qto,Qname,Qshopname,Qregis,Qvatno,Qaddress,Qtel,Qsum_sale,Qvat,Qsumvat,Qtotal,Qthaibaht,Qlife,Qsubmit,Qremark,Qsign,Qpos,Q1,Q2,Q3,Q4,Q5,Q6) " & _
                    "Values (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"
                    .Connection = Conn
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@Qid", Tno.Text)
                    ' .Date drops the time of day taken from the picker.
                    .Parameters.AddWithValue("@Qdate", Tdate.Value.Date)
                    .Parameters.AddWithValue("@Qadd1", Tadd1.Text)
                    .Parameters.AddWithValue("@Qadd2", Tadd2.Text)
                    .Parameters.AddWithValue("@Qadd3", Tadd3.Text)
                    .Parameters.AddWithValue("@Qto", Tto.Text)
                    .Parameters.AddWithValue("@Qname", Tname.Text)
                    .Parameters.AddWithValue("@Qshopname", Tshopname.Text)
                    .Parameters.AddWithValue("@Qregis", Tregis.Text)
                    .Parameters.AddWithValue("@Qvatno", Tvatno.Text)
                    .Parameters.AddWithValue("@Qaddress", Taddress.Text)
                    .Parameters.AddWithValue("@Qtel", Ttel.Text)
                    .Parameters.AddWithValue("@Qsum_sale", Tsum_sale.Text)
                    .Parameters.AddWithValue("@Qvat", Tvat_Value.Text)
                    .Parameters.AddWithValue("@Qsumvat", TsumVat.Text)
                    .Parameters.AddWithValue("@Qtotal", TsumTotal.Text)
                    .Parameters.AddWithValue("@Qthaibaht", LThaiBaht.Text)
                    .Parameters.AddWithValue("@Qlife", Tlife.Text)
                    .Parameters.AddWithValue("@Qsubmit", Tsubmit.Text)
                    .Parameters.AddWithValue("@Qremark", Tremark.Text)
                    .Parameters.AddWithValue("@Qsign", Tsign.Text)
                    .Parameters.AddWithValue("@Qpos", Tpos.Text)
                    For c As Integer = 0 To 5
                        ' Produces @Q1 to @Q6 from grid columns 0 to 5. A cell whose value is
                        ' Nothing makes ToString throw, which sends control to the catch path.
                        .Parameters.AddWithValue("@Q" & c + 1, dgvquotation.Rows(i).Cells(c).Value.ToString)
                    Next
                    .Transaction = Tr
                    .ExecuteNonQuery()
                    Tr.Commit()
                End With
            Next
            disable_txt()
            ' After a save TsumTotal is normally filled, so this leaves the form in browse mode
            ' with edit, delete and print enabled.
            even_bttn_search()
            MsgBox("บันทึกข้อมูลเสร็จสมบูรณ์แล้ว", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
        Catch ex As Exception
            ' Only a transaction that is still open is rolled back; then every row for this Qid is
            ' deleted.
            If Tr IsNot Nothing AndAlso Tr.Connection IsNot Nothing Then Tr.Rollback()
            del_save_error()
            MsgBox("หมายเลขผิดพลาด  (" & Err.Number & ");" & ex.Message & "การบันทึกข้อมูลผิดพลาด", _
            MsgBoxStyle.Information, _
            "แจ้งข้อผิดพลาด")
        End Try
    End Sub
#End Region

#Region "เลือกสินค้า"

    ''' <summary>
    ''' Opens the product picker and binds every product, ordered by code, to dgvsearchproduct.
    ''' Header texts and the price format are set by column position, matching the SELECT column
    ''' order.
    ''' </summary>
    Private Sub Baddrow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Baddrow.Click
        Try
            Pproduct.Visible = True
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select pro_code,pro_name,pro_type,pro_price_sale From product order by pro_code"
                Dr = .ExecuteReader
                Dim dt As New DataTable
                dt.Load(Dr)
                Dr.Close()
                With dgvsearchproduct
                    .DataSource = dt
                    .Columns(0).HeaderText = "รหัสสินค้า"
                    .Columns(1).HeaderText = "รายการสินค้า"
                    .Columns(2).HeaderText = "หน่วยนับ"
                    .Columns(3).HeaderText = "ราคาขาย"
                    ' Shows sale prices with separators and two decimals, so 1234.5 appears as
                    ' 1,234.50.
                    .Columns(3).DefaultCellStyle.Format = "#,##0.00"
                    .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                End With
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ข้อผิดพลาด")
        End Try
    End Sub

    ''' <summary>
    ''' Appends a line for the double-clicked product. Column 0 gets the line number from the row
    ''' count, so the third line gets 3. Column 2 gets a quantity of 1, and columns 1, 3 and 4 get
    ''' the name, type and sale price, looked up by the DataTable column names.
    ''' </summary>
    Private Sub dgvsearchproduct_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvsearchproduct.CellDoubleClick
        With dgvquotation
            .Rows.Add()
            Dim d As Integer = .RowCount - 1
            .Item(0, d).Value = d + 1
            .Item(1, d).Value = dgvsearchproduct.CurrentRow.Cells("pro_name").Value.ToString
            .Item(2, d).Value = "1"
            .Item(3, d).Value = dgvsearchproduct.CurrentRow.Cells("pro_type").Value.ToString
            .Item(4, d).Value = dgvsearchproduct.CurrentRow.Cells("pro_price_sale").Value.ToString
            ' Making the new row current matters because quotation_price computes pricesum only
            ' for CurrentRow.
            .CurrentCell = .Rows(d).Cells(0)
        End With
        quotation_price()
    End Sub

    Private Sub BclosePproduct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BclosePproduct.Click
        Pproduct.Visible = False
    End Sub

    Private Sub dgvquotation_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvquotation.CellEndEdit
        ' Recalculates after an edit in column 2 or 4, the cells the picker fills with the
        ' quantity and the price.
        If e.ColumnIndex = 2 Or e.ColumnIndex = 4 Then quotation_price()
    End Sub
#End Region

#Region " Price & quantity "

    ''' <summary>
    ''' Any exception, such as there being no current row or a bad VAT rate, is caught. The
    ''' computed totals and words are then cleared, so none of them is left stale.
    ''' </summary>
    Sub quotation_price()
        Try
            With dgvquotation
                Dim no As Integer
                Dim sum As Double = 0
                Dim vat As Double = 0
                Dim total As Double = 0
                Dim net_total As Double = 0

                ' Only the current row's line total is refreshed here, and the other rows keep the
                ' pricesum stored earlier. Val reads leading digits and stops at the first other
                ' character, so an empty cell gives 0 and a typed 1,200 counts as 1; 3 times 25.50
                ' gives 76.5.
                .CurrentRow.Cells("pricesum").Value = Val(.CurrentRow.Cells("qty").Value) * Val(.CurrentRow.Cells("priceunit").Value)

                ' Tsum_sale is rewritten on each pass and ends as the grand sum, though the
                ' VAT-inclusive branch below replaces it.
                For no = 0 To .RowCount - 1
                    sum = sum + (Val(.Rows(no).Cells("pricesum").Value))
                    Tsum_sale.Text = sum.ToString("#,##0.00")
                Next

                ' If neither radio button is checked, only Tsum_sale changes and the VAT and total
                ' boxes keep their old values.
                If RVat_in.Checked = True Then

                    ' Extracts the VAT already inside a VAT-inclusive sum. The divisor is 100 plus
                    ' the rate, which is 107 for the default 7.00 rate set in clear_form. With a sum
                    ' of 1,070.00 and a rate of 7, vat is 70.00 and the net is 1,000.00.
                    ' Tvat_Value.Text is converted to a number implicitly, so a non-numeric rate
                    ' throws here.
                    vat = sum * Tvat_Value.Text / (100 + CDbl(Tvat_Value.Text))
                    net_total = sum - vat  '(ราคาไม่รวม vat)
                    Tsum_sale.Text = net_total.ToString("#,##0.00")
                    TsumVat.Text = vat.ToString("#,##0.00")
                    total = sum
                    TsumTotal.Text = total.ToString("#,##0.00")
                    ' ThaiBaht receives the formatted total string, commas included, and its
                    ' result is shown in parentheses.
                    LThaiBaht.Text = "(" & frmMain.ThaiBaht(TsumTotal.Text) & ")"

                ElseIf RVat_out.Checked = True Then

                    ' Here VAT is added on top: a sum of 1,000.00 at rate 7 gives a vat of 70.00
                    ' and a total of 1,070.00, while Tsum_sale keeps the pre-VAT sum.
                    vat = sum * Tvat_Value.Text / 100
                    TsumVat.Text = vat.ToString("#,##0.00")

                    total = sum + vat
                    TsumTotal.Text = total.ToString("#,##0.00")
                    LThaiBaht.Text = "(" & frmMain.ThaiBaht(TsumTotal.Text) & ")"
                End If


            End With

        Catch ex As Exception
            Tsum_sale.Clear()
            TsumVat.Clear()
            TsumTotal.Clear()
            LThaiBaht.Text = ""
        End Try
    End Sub

#End Region

#Region "ลบรายการ"
    ''' <summary>
    ''' Removes the current line after confirmation and recalculates the totals against whichever
    ''' row becomes current. The row index is read before the count check, so an empty grid throws
    ''' there; that exception and any other are swallowed silently.
    ''' </summary>
    Private Sub CMS_delproduct_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMS_delproduct.Click
        Try
            Dim r As Integer = dgvquotation.CurrentRow.Index
            If (dgvquotation.Rows.Count > 0) Then
                Dim Check As MsgBoxResult
                ' MessageBox returns a DialogResult. The comparison with MsgBoxResult.Yes works
                ' because both enums give Yes the same value.
                Check = MessageBox.Show("ต้องการลบ ใช่หรือไม่?", "ยืนยัน", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
                If Check = MsgBoxResult.Yes Then
                    dgvquotation.Rows.RemoveAt(r)
                    quotation_price()
                Else

                    Exit Sub
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "เปิด - ปิดกล่องข้อความ"

    ''' <summary>
    ''' Locks the same 22 header and total controls that enable_txt unlocks; the line grid and the
    ''' VAT radio buttons are not touched.
    ''' </summary>
    Sub disable_txt()
        Tno.Enabled = False
        Tdate.Enabled = False
        Tadd1.Enabled = False
        Tadd2.Enabled = False
        Tadd3.Enabled = False
        Tto.Enabled = False
        Tname.Enabled = False
        Tshopname.Enabled = False
        Tregis.Enabled = False
        Tvatno.Enabled = False
        Taddress.Enabled = False
        Ttel.Enabled = False
        Tsum_sale.Enabled = False
        Tvat_Value.Enabled = False
        TsumVat.Enabled = False
        TsumTotal.Enabled = False
        LThaiBaht.Enabled = False
        Tlife.Enabled = False
        Tsubmit.Enabled = False
        Tremark.Enabled = False
        Tsign.Enabled = False
        Tpos.Enabled = False

    End Sub

    ''' <summary>
    ''' Unlocks the controls for Add and Edit.
    ''' </summary>
    Sub enable_txt()
        Tno.Enabled = True
        Tdate.Enabled = True
        Tadd1.Enabled = True
        Tadd2.Enabled = True
        Tadd3.Enabled = True
        Tto.Enabled = True
        Tname.Enabled = True
        Tshopname.Enabled = True
        Tregis.Enabled = True
        Tvatno.Enabled = True
        Taddress.Enabled = True
        Ttel.Enabled = True
        Tsum_sale.Enabled = True
        Tvat_Value.Enabled = True
        TsumVat.Enabled = True
        TsumTotal.Enabled = True
        LThaiBaht.Enabled = True
        Tlife.Enabled = True
        Tsubmit.Enabled = True
        Tremark.Enabled = True
        Tsign.Enabled = True
        Tpos.Enabled = True

    End Sub

#End Region

#Region "เคลียข้อมูลในฟอร์ม"

    ''' <summary>
    ''' Resets the grid, totals and notes for a new quotation and restores the default 7.00 VAT
    ''' rate. The number, date, address, recipient, signature and position boxes keep their
    ''' contents.
    ''' </summary>
    Sub clear_form()

        dgvquotation.Rows.Clear()

        Tsum_sale.Clear()
        Tvat_Value.Text = "7.00"
        TsumVat.Clear()
        TsumTotal.Clear()
        LThaiBaht.Text = ""
        Tlife.Clear()
        Tsubmit.Clear()
        Tremark.Clear()
    End Sub
#End Region

#Region "การพิมพ์"

    ''' <summary>
    ''' The chosen printer's default page settings are copied to PrnDoc before the preview opens.
    ''' Any error, such as having no installed printer, is shown in a message box.
    ''' </summary>
    Private Sub Bprn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bprn.Click

        Try
            If PrnDlg.ShowDialog = DialogResult.OK Then
                PrnDoc.DefaultPageSettings = PrnDlg.PrinterSettings.DefaultPageSettings
                PrnPreview.ShowDialog() 'เปิดดูตัวอย่างก่อนพิมพ์(แต่ถ้าอยากพิมพ์ทันที ให้ใส่คำสั่ง Prndoc.print) 
            End If
        Catch ex As Exception
            MsgBox("การพิมพ์ผิดพลาด  " & ex.Message & vbCrLf & _
              "กรุณาตรวจสอบให้แน่ใจว่าเครื่องพิมพ์ได้ถูกติดตั้งเรียบร้อยแล้ว", _
              MsgBoxStyle.Critical, "แจ้งผลการพิมพ์")
        End Try

    End Sub
#End Region

End Class
