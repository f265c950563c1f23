Imports System.Data.OleDb
Imports System.Globalization
Public Class frmBestSale
    Dim Conn As New OleDbConnection
    Dim Cmd As New OleDbCommand
    Dim Dr As OleDbDataReader
    Dim dtth As New CultureInfo("th-TH")

    Private Sub frmBestSale_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With Conn
            If .State = ConnectionState.Open Then .Close()
            .ConnectionString = strconn
            .Open()
        End With
        sslbldate1.Text = Now.Date.ToString("d MMMM yyyy", dtth)
        sslbluser1.Text = login_name
        Me.Text = program_name
    End Sub

    Private Sub frmBestSale_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Conn.Close()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        sslbltime1.Text = Now.ToLongTimeString
    End Sub
End Class
