Imports System.Data.OleDb
''' <summary>
''' The menu shown after login. Its labels hold the shop's name, address and phone from datashop,
''' which the report code reads, and MTname..MTfax follow them; its buttons open the screens.
''' </summary>
Public Class frmMenu
    ''' <summary>
    ''' Conn is opened once in Load and then used by every showdatashop call. Cmd and Dr are reused
    ''' for each read.
    ''' </summary>
    Dim Conn As New OleDbConnection
    Dim Cmd As New OleDbCommand
    Dim Dr As OleDbDataReader

    Private Sub frmMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            With Conn
                ' An open OleDbConnection does not allow its ConnectionString to be changed, so an
                ' already open connection is closed before the new string is assigned.
                If .State = ConnectionState.Open Then .Close()
                .ConnectionString = strconn
                .Open()
            End With
        Catch ex As Exception
            ' If the connection fails, the form still loads. The showdatashop call that follows
            ' then fails at ExecuteReader and shows its own error.
            MsgBox("ไม่สามารถเชื่อมต่อฐานข้อมูลได้  " & ex.Message, MsgBoxStyle.Exclamation, "แจ้งผลการทำงาน")
        End Try
        Me.Text = program_name
    End Sub

    Private Sub frmMenu_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' The shop data is read again each time the menu becomes visible, so changes made while it
        ' was hidden show up when it returns.
        If Me.Visible Then showdatashop()
    End Sub

    ''' <summary>
    ''' Only the first row of datashop is used. If the table is empty, the labels and the MT values
    ''' keep whatever they held before. The fax number goes only to MTfax and has no label.
    ''' </summary>
    Sub showdatashop()
        Try
            With Cmd
                .CommandType = CommandType.Text
                ' Cmd is shared, so any parameters left from an earlier use are cleared first.
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select sh_name,sh_address,sh_tel,sh_fax From datashop"
                Dr = .ExecuteReader
                If Dr.Read Then
                    Lshop_name.Text = Dr("sh_name").ToString
                    Lshop_address.Text = Dr("sh_address").ToString
                    Lshop_tel.Text = Dr("sh_tel").ToString
                    MTname = Lshop_name.Text
                    MTaddress = Lshop_address.Text
                    MTtel = Lshop_tel.Text
                    MTfax = Dr("sh_fax").ToString
                End If
                ' The reader must be closed before Cmd can run another query on Conn.
                Dr.Close()
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ข้อผิดพลาด")
        End Try
    End Sub

    Private Sub Bsale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bsale.Click
        frmMain.Show()
        ' The menu is hidden rather than closed, because closing it ends the whole program.
        Me.Hide()
    End Sub

    Private Sub Bfix_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bfix.Click
        frmFix.Show()
    End Sub

    Private Sub Bdatashop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bdatashop.Click
        Dim frm As New frmDatashop
        frm.ShowDialog()
        ' The shop data is read again after the dialog closes, so edits made in frmDatashop appear
        ' at once.
        showdatashop()
    End Sub

    Private Sub Bcolor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bcolor.Click
        Dim frm As New frmColor
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' End stops the process immediately, and no other form's FormClosed handler runs.
    ''' </summary>
    Private Sub Bexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bexit.Click
        End
    End Sub

    ''' <summary>
    ''' Closing the menu by any means ends the application.
    ''' </summary>
    Private Sub frmMenu_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        End
    End Sub
End Class
