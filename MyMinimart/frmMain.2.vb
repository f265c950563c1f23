' Runs the sales screen over a shared OleDb connection and command (Conn, Cmd, Dr) that every
' query method here reuses, so each one resets the command text and parameters before running.
' Loading the form opens the connection, fills the header labels and sizes the sale grid.
' run_id_sale proposes the next sale number and showreportsale totals a member's unpaid sales.
' ThaiBaht turns an amount into Thai words by splitting it into baht and satang and passing each
' part to NumberToText. Closing the form brings frmMenu back.
Imports System.Data.OleDb
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        frmMenu.Show()
    End Sub

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        With Conn
            ' The connection is closed first because ADO.NET will not let ConnectionString be
            ' changed while the connection is open, so the form can be loaded again and reuse the
            ' same Conn.
            If .State = ConnectionState.Open Then : .Close()
            End If
            .ConnectionString = strconn
            .Open()
        End With

        sslbldate1.Text = Now.Date.ToString("d MMMM yyyy", dtth) 'แสดงเวลาปัจจุบัน ที่วันเต่อามีตัวเลขเต็ม
        sslbluser1.Text = login_name 'แสดงชื่อ user login

        Lsaledate.Text = Date.Today.ToShortDateString   'แสดงวันที่ปัจจุบัน
        Lsaler.Text = login_name
        Me.Text = program_name
        ' Widths are set by column position, so the grid must have at least twelve columns or this
        ' throws.
        dgvsale.Columns(0).Width = 80
        dgvsale.Columns(1).Width = 80
        dgvsale.Columns(2).Width = 80
        dgvsale.Columns(3).Width = 280
        dgvsale.Columns(4).Width = 60
        dgvsale.Columns(5).Width = 80
        dgvsale.Columns(6).Width = 80
        dgvsale.Columns(7).Width = 80
        dgvsale.Columns(8).Width = 100
        dgvsale.Columns(9).Width = 80
        dgvsale.Columns(10).Width = 80
        dgvsale.Columns(11).Width = 80
        vat_rate()
    End Sub
    ''' <summary>
    ''' Takes the highest run_id in sale and adds one, as a six-digit label: 41 gives "000042", and
    ''' an empty table (MAX returns DBNull) gives "000001".
    ''' </summary>
    Sub run_id_sale()
        Dim nid As Integer
        With Cmd
            .CommandType = CommandType.Text
            .Parameters.Clear()
            .Connection = Conn
            .CommandText = "SELECT MAX(run_id) FROM sale"

            Dim max_run_id As Object = .ExecuteScalar
            If IsDBNull(max_run_id) = True Then
                nid = 1
                Lrunid.Text = nid.ToString("000000")
            Else
                nid = CInt(.ExecuteScalar()) + 1
                Lrunid.Text = nid.ToString("000000")
            End If
        End With
    End Sub

    Public Shared Function ThaiBaht(ByVal pAmount As Double) As String
        Dim vTextAmount, vAmount As String, vSatang As String
        Dim vBaht As String
        If pAmount = 0 Then
            Return "ศูนย์บาทถ้วน"
        Else
            ' Rounds to exactly two decimals, then takes the last two characters as satang and
            ' everything before the dot as baht: 21.5 becomes "21.50", so satang is "50" and baht
            ' is "21".
            vAmount = Format(pAmount, "###0.00")
            vSatang = Mid(vAmount, Len(vAmount) - 1, 2)
            vAmount = Mid(vAmount, 1, Len(vAmount) - 3)
            vBaht = NumberToText(CDbl(vAmount))
            ' With zero satang the text ends in the "whole baht" word, and the satang word is left
            ' out.
            If CDbl(vSatang) <> 0 Then
                vTextAmount = NumberToText(CDbl(vSatang))
            Else
                vTextAmount = ""
            End If
            If vTextAmount.Trim = "" Then
                vBaht = vBaht & "บาทถ้วน"
            Else
                vBaht = vBaht & "บาท" & vTextAmount & "สตางค์"
            End If
            Return vBaht
        End If
    End Function
    ''' <summary>
    ''' Reads the digits of the plain number string from right to left, picks a word for each digit
    ''' by its place, and puts each word in front of the text built so far.
    ''' </summary>
    Private Shared Function NumberToText(ByVal pAmount As Double) As String
        Dim vDigitText() As String = {"", "หนึ่ง", "สอง", "สาม", "สี่", "ห้า", "หก", "เจ็ด", "แปด", "เก้า", "สิบ"}
        Dim vPosText() As String = {"", "สิบ", "ร้อย", "พัน", "หมื่น", "แสน", "ล้าน"}
        Dim vPos As Integer, vLen As Integer, vDigit As String
        Dim vTextAmount As String, vReadDigit As String
        Dim vCh As String, vPos0 As Integer
        vTextAmount = ""
        vReadDigit = pAmount.ToString()
        vLen = Len(vReadDigit)
        For vPos = 0 To vLen - 1
            ' Maps the place counted from the right onto 0 to 6, so places above the millions
            ' reuse the tens to millions words. Integer division truncates toward zero, so place 0
            ' stays 0, places 1 to 6 map to themselves, place 7 maps to 1 and place 12 maps to 6.
            vPos0 = vPos - ((vPos - 1) \ 6) * 6
            vCh = Mid(vReadDigit, Len(vReadDigit) - vPos, 1)
            vDigit = ""
            Select Case vPos0
                Case 0
                    ' A units digit of one in a number of more than one digit takes a special
                    ' word: 21 ends in "เอ็ด", but 1 alone is "หนึ่ง".
                    If vCh = "1" And vLen > 1 Then
                        vDigit = "เอ็ด"
                    ElseIf vCh <> "0" Then
                        vDigit = vDigitText(CInt(vCh))
                    End If
                Case 1
                    ' In the tens place, one gives only the tens word and two takes the "ยี่"
                    ' prefix, so 20 reads "ยี่สิบ".
                    If vCh = "1" Then
                        vDigit = vPosText(vPos0)
                    ElseIf vCh = "2" Then
                        vDigit = "ยี่" & vPosText(vPos0)
                    ElseIf vCh <> "0" Then
                        vDigit = vDigitText(CInt(vCh)) & vPosText(vPos0)
                    End If
                Case 2, 3, 4, 5
                    If vCh <> "0" Then
                        vDigit = vDigitText(CInt(vCh)) & vPosText(vPos0)
                    End If
                Case 6
                    ' The millions place always emits the million word, even for a zero digit, so
                    ' larger numbers keep their million marker.
                    If vCh = "0" Then
                        vDigit = "ล้าน"
                    ElseIf vCh = "1" And ((vLen - 1) > vPos) Then
                        vDigit = "เอ็ดล้าน"
                    Else
                        vDigit = vDigitText(CInt(vCh)) & vPosText(vPos0)
                    End If
            End Select
            vTextAmount = vDigit & vTextAmount
        Next
        Return vTextAmount
    End Function

    Private Sub TS_customer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        frmmember.Show()

    End Sub

    Private Sub Tqty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Setting Handled to True drops the keystroke, so whatever CheckDigitOnly returns decides
        ' whether the key reaches the box.
        e.Handled = CheckDigitOnly(Asc(e.KeyChar))
    End Sub

    Private Sub Tcusmember_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Bcusmember.Click
        ' The button stays disabled while the panel is open, and only BclosePcusmember enables it
        ' again.
        Bcusmember.Enabled = False
        Pcusmember.Visible = True
        Pcusmember.BringToFront()
        Tkeywordcus.Focus()
        showcusmember(Tkeywordcus.Text)
    End Sub

    Private Sub BclosePcusmember_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BclosePcusmember.Click
        Bcusmember.Enabled = True
        Pcusmember.Visible = False
    End Sub

    Private Sub Tkeywordcus_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Tkeywordcus.KeyUp
        showcusmember(Tkeywordcus.Text)
    End Sub

    Public Sub showreportsale()
        Dim sumprosum As Double
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                ' OleDb binds "?" by position, so only the order of parameters matters. Inside
                ' each run_id, sum/count is an average, so each sale counts pro_sum once plus
                ' vat_cost times the average vat_type. Walk-in member "00000" and paid sales are
                ' left out.
                .CommandText = "Select run_id,(sum(pro_sum) / count(pro_sum)) + ((sum(vat_cost) / count(vat_cost)) * sum(vat_type) / count(vat_type)) AS prosum,sale_pay from sale where member_id <> '00000' And member_id=? And sale_pay='ยังไม่ชำระเงิน' group by run_id,sale_pay order by run_id"
                .Parameters.AddWithValue("@member_id", Tcusid.Text.Trim)
                Dr = .ExecuteReader
                If Dr.HasRows Then
                    Dim data As New DataTable
                    Dim i As Integer
                    data.Clear()
                    data.Load(Dr)
                    Dr.Close()
                    For i = 0 To data.Rows.Count - 1
                        ' Adds the per-sale totals, so runs of 100 and 50.5 show "150.50".
                        sumprosum = sumprosum + CDbl(data.Rows(i).Item("prosum").ToString)
                    Next
                    Lsum.Text = sumprosum.ToString("#,##0.00")
                Else
                    Dr.Close()
                    Lsum.Text = "0.00"
                End If
            End With
        Catch ex As Exception
            ' After a query error, Lsum keeps whatever it showed before.
            MsgBox("การค้นหายอดค้างชำระผิดพลาด", MsgBoxStyle.Exclamation, "แจ้งผลการทำงาน")
            Exit Sub
        End Try
    End Sub

End Class
