Imports System.Data.OleDb
Public Class frmLogin
    ''' <summary>
    ''' Conn is opened once in the Load handler and then shared by checklogin and the LostFocus
    ''' lookup. Cmd is reused by both, so each use clears its parameters first.
    ''' </summary>
    Dim Conn As New OleDbConnection
    Dim Cmd As New OleDbCommand
    Dim da As OleDbDataAdapter
    Dim ds As New DataSet
    Dim dt As DataTable
    Dim Tr As OleDbTransaction
    Dim Dr As OleDbDataReader
    Dim dten As New System.Globalization.CultureInfo("en-US")
    Dim dtth As New System.Globalization.CultureInfo("th-TH")

    ''' <summary>
    ''' Ending here stops the whole application. A successful login only hides this form, so this
    ''' event does not fire then.
    ''' </summary>
    Private Sub frmLogin_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        End
    End Sub

    Private Sub Login_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            With Conn
                ' The connection is closed before its string is replaced, because ConnectionString
                ' cannot be changed while the connection is open.
                If .State = ConnectionState.Open Then .Close()
                .ConnectionString = strconn
                .Open()
            End With
        Catch ex As Exception
            ' If the connection fails, the program ends, so every later handler can assume Conn is
            ' open.
            MsgBox("ไม่สามารถเชื่อมต่อฐานข้อมูลได้  " & ex.Message, MsgBoxStyle.Exclamation, "แจ้งผลการทำงาน")
            End
        End Try
        ' With th-TH formatting, yyyy gives the Thai Buddhist year, which is the Gregorian year
        ' plus 543.
        Ldate.Text = Now.Date.ToString("d MMMM yyyy", dtth)
    End Sub


    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        checklogin()
    End Sub
    Sub checklogin()
        With Cmd
            .CommandType = CommandType.Text
            .Parameters.Clear()
            .Connection = Conn
            ' OleDb binds the ? placeholders by position, not by name. The id parameter must
            ' therefore be added before the password parameter.
            .CommandText = "Select * From login" & _
                           " WHERE (login_id=?)AND(login_password=?)"
            .Parameters.AddWithValue("@login_id", txt_login_id.Text)
            .Parameters.AddWithValue("@login_password", txt_login_password.Text)
            Dr = .ExecuteReader
            ' Only the first matching row is read, so duplicate id and password pairs resolve to
            ' whichever row the database returns first.
            If Dr.HasRows Then
                Dim dt As New DataTable
                dt.Clear()
                dt.Load(Dr)
                Dr.Close()
                ' The id and permission flags are copied as strings into variables declared
                ' outside this class, where other forms can read them.
                login_id = dt.Rows(0)("login_id").ToString
                permit_product = dt.Rows(0)("permit_product").ToString
                permit_member = dt.Rows(0)("permit_member").ToString
                permit_return = dt.Rows(0)("permit_return").ToString
                permit_cost = dt.Rows(0)("permit_cost").ToString
                permit_nouse = dt.Rows(0)("permit_nouse").ToString
                ' Only "0" grants access. Any other value, including an empty string from a null
                ' column, is refused.
                If permit_nouse = "0" Then
                    frmMenu.Show()
                    Me.Hide()
                Else
                    ' login_name is the value last set by the LostFocus lookup, not by this query.
                    MsgBox("ชื่อผู้ใช้ " & login_name & " ไม่มีสิทธิในการเข้าใช้งานระบบ", MsgBoxStyle.Exclamation, "แจ้งผลการทำงาน")
                End If
            Else
                MsgBox("ชื่อผู้ใช้งานไม่ถูกต้อง", MsgBoxStyle.Exclamation, "แจ้งผลการทำงาน")
            End If
        End With
        ' This also closes the reader in the no-rows branch. Closing an already closed reader is
        ' harmless.
        Dr.Close()
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        End
    End Sub

    Private Sub txt_login_id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_login_id.KeyPress
        ' Moving focus here fires LostFocus on the id box, which looks up and shows the user's
        ' name.
        If e.KeyChar = Chr(Keys.Enter) Then
            txt_login_password.Focus()
        End If
    End Sub

    Private Sub txt_login_id_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_login_id.LostFocus
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "select * from login where login_id=?"
                .Parameters.AddWithValue("@login_id", txt_login_id.Text)
                Dr = .ExecuteReader
                ' If the id is not found, the name box stays empty, because TextChanged already
                ' cleared it.
                If Dr.HasRows Then
                    Dim dt As New DataTable
                    dt.Clear()
                    dt.Load(Dr)
                    Dr.Close()
                    txt_login_name.Text = dt.Rows(0)("login_name").ToString
                    login_name = txt_login_name.Text
                End If
                Dr.Close()
            End With

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ข้อผิดพลาด")
        End Try
    End Sub

    Private Sub txt_login_id_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_login_id.TextChanged
        ' Any edit to the id clears the name and password, so an old name or password is never
        ' paired with a new id.
        txt_login_name.Clear()
        txt_login_password.Clear()
    End Sub

    Private Sub txt_login_password_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_login_password.KeyPress
        ' Pressing Enter in the password box runs the same check as the OK button.
        If e.KeyChar = Chr(Keys.Enter) Then
            checklogin()
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer refreshes the clock label on each tick.
        Ltime.Text = Now.ToLongTimeString
    End Sub
End Class
