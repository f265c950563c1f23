' Lets the user choose five colour swatches and saves each one as three string components (red,
' green, blue) in the setting table, keeping the shared variables rgb11 to rgb53 in step with it.
' On load the form opens its own OleDb connection from strconn and paints the swatches from those
' shared values through color_to_txt. The connection stays open until the form closes. Each swatch
' click shows ColorDialog1, stores the new colour in the swatch and its three variables, and then
' writes them inside a transaction. The default button rewrites all fifteen columns at once and
' repaints.
Imports System.Data.OleDb
Imports System.Globalization
Public Class frmColor
    ''' <summary>
    ''' The single connection every handler uses; each BeginTransaction below needs it to be open.
    ''' </summary>
    Dim Conn As New OleDbConnection
    ''' <summary>
    ''' Reused by every handler, which is why each one resets the text, connection, parameters and
    ''' transaction before executing.
    ''' </summary>
    Dim Cmd As New OleDbCommand
    Dim da As OleDbDataAdapter
    Dim ds As New DataSet
    Dim dt As DataTable
    ''' <summary>
    ''' Holds the transaction started most recently; the catch blocks check it before rolling back.
    ''' </summary>
    Dim Tr As OleDbTransaction
    Dim Dr As OleDbDataReader
    Dim dten As New CultureInfo("en-US")
    Dim dtth As New CultureInfo("th-TH")

    Private Sub frmColor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            With Conn
                ' An open connection's connection string cannot be changed until it is closed.
                If .State = ConnectionState.Open Then .Close()
                ' If Open fails, the message is shown and loading carries on, so the swatches
                ' still paint from the shared values.
                .ConnectionString = strconn
                .Open()
            End With
        Catch ex As Exception
            MsgBox("การเชื่อมต่อฐานข้อมูลล้มเหลว : " & ex.Message, MsgBoxStyle.Exclamation, "แจ้งผิดพลาด")
        End Try
        ' Paints from the in-memory rgb variables rather than querying setting, so they must
        ' already hold numeric strings.
        color_to_txt()
        ' program_name and MTname are joined directly, with no separator added.
        Me.Text = program_name & MTname
    End Sub

    Private Sub frmColor_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        Conn.Close()
    End Sub

    Private Sub Trgb1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Trgb1.Click
        ' Cancelling the dialog leaves the swatch, the variables and the table unchanged.
        If ColorDialog1.ShowDialog = DialogResult.OK Then
            Trgb1.BackColor = ColorDialog1.Color
            ' Components are kept as decimal strings, e.g. a colour with R=255, G=128, B=0 gives
            ' "255", "128", "0". The variables change before the update runs, so if the write
            ' fails the swatch and memory keep the new colour while the table keeps the old one.
            rgb11 = ColorDialog1.Color.R.ToString
            rgb12 = ColorDialog1.Color.G.ToString
            rgb13 = ColorDialog1.Color.B.ToString
            Try
                With Cmd
                    Tr = Conn.BeginTransaction
                    .CommandType = CommandType.Text
                    ' There is no WHERE clause, so every row of setting receives these values.
                    ' OleDb binds ? placeholders by position, so the three parameters must be
                    ' added in the same order as the columns, and their names play no part in
                    ' binding.
                    .CommandText = "update setting set rgb11=?,rgb12=?,rgb13=?"
                    .Connection = Conn
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@rgb11", rgb11)
                    .Parameters.AddWithValue("@rgb12", rgb12)
                    .Parameters.AddWithValue("@rgb13", rgb13)
                    ' While the connection has a pending transaction, the command must be enlisted
                    ' in it before it can execute.
                    .Transaction = Tr
                    .ExecuteNonQuery()
                    Tr.Commit()
                End With
            Catch ex As Exception
                ' A committed or rolled-back transaction reports no connection, so Rollback is
                ' attempted only when one is still pending.
                If Tr IsNot Nothing AndAlso Tr.Connection IsNot Nothing Then Tr.Rollback()
                MsgBox("การทำงานผิดพลาด: " & ex.Message, MsgBoxStyle.Exclamation, "แจ้งผลการทำงาน")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same flow as Trgb1_Click, applied to the second swatch and the columns rgb21 to rgb23.
    ''' </summary>
    Private Sub Trgb2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Trgb2.Click
        If ColorDialog1.ShowDialog = DialogResult.OK Then
            Trgb2.BackColor = ColorDialog1.Color
            rgb21 = ColorDialog1.Color.R.ToString
            rgb22 = ColorDialog1.Color.G.ToString
            rgb23 = ColorDialog1.Color.B.ToString
            Try
                With Cmd
                    Tr = Conn.BeginTransaction
                    .CommandType = CommandType.Text
                    .CommandText = "update setting set rgb21=?,rgb22=?,rgb23=?"
                    .Connection = Conn
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@rgb21", rgb21)
                    .Parameters.AddWithValue("@rgb22", rgb22)
                    .Parameters.AddWithValue("@rgb23", rgb23)
                    .Transaction = Tr
                    .ExecuteNonQuery()
                    Tr.Commit()
                End With
            Catch ex As Exception
                If Tr IsNot Nothing AndAlso Tr.Connection IsNot Nothing Then Tr.Rollback()
                MsgBox("การทำงานผิดพลาด: " & ex.Message, MsgBoxStyle.Exclamation, "แจ้งผลการทำงาน")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same flow as Trgb1_Click, applied to the third swatch and the columns rgb31 to rgb33.
    ''' </summary>
    Private Sub Trgb3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Trgb3.Click
        If ColorDialog1.ShowDialog = DialogResult.OK Then
            Trgb3.BackColor = ColorDialog1.Color
            rgb31 = ColorDialog1.Color.R.ToString
            rgb32 = ColorDialog1.Color.G.ToString
            rgb33 = ColorDialog1.Color.B.ToString

            Try
                With Cmd
                    Tr = Conn.BeginTransaction
                    .CommandType = CommandType.Text
                    .CommandText = "update setting set rgb31=?,rgb32=?,rgb33=?"
                    .Connection = Conn
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@rgb31", rgb31)
                    .Parameters.AddWithValue("@rgb32", rgb32)
                    .Parameters.AddWithValue("@rgb33", rgb33)
                    .Transaction = Tr
                    .ExecuteNonQuery()
                    Tr.Commit()
                End With
            Catch ex As Exception
                If Tr IsNot Nothing AndAlso Tr.Connection IsNot Nothing Then Tr.Rollback()
                MsgBox("การทำงานผิดพลาด: " & ex.Message, MsgBoxStyle.Exclamation, "แจ้งผลการทำงาน")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same flow as Trgb1_Click, applied to the fourth swatch and the columns rgb41 to rgb43.
    ''' </summary>
    Private Sub Trgb4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Trgb4.Click
        If ColorDialog1.ShowDialog = DialogResult.OK Then
            Trgb4.BackColor = ColorDialog1.Color
            rgb41 = ColorDialog1.Color.R.ToString
            rgb42 = ColorDialog1.Color.G.ToString
            rgb43 = ColorDialog1.Color.B.ToString

            Try
                With Cmd
                    Tr = Conn.BeginTransaction
                    .CommandType = CommandType.Text
                    .CommandText = "update setting set rgb41=?,rgb42=?,rgb43=?"
                    .Connection = Conn
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@rgb41", rgb41)
                    .Parameters.AddWithValue("@rgb42", rgb42)
                    .Parameters.AddWithValue("@rgb43", rgb43)
                    .Transaction = Tr
                    .ExecuteNonQuery()
                    Tr.Commit()
                End With
            Catch ex As Exception
                If Tr IsNot Nothing AndAlso Tr.Connection IsNot Nothing Then Tr.Rollback()
                MsgBox("การทำงานผิดพลาด: " & ex.Message, MsgBoxStyle.Exclamation, "แจ้งผลการทำงาน")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same flow as Trgb1_Click, applied to the fifth swatch and the columns rgb51 to rgb53.
    ''' </summary>
    Private Sub Trgb5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Trgb5.Click
        If ColorDialog1.ShowDialog = DialogResult.OK Then
            Trgb5.BackColor = ColorDialog1.Color
            rgb51 = ColorDialog1.Color.R.ToString
            rgb52 = ColorDialog1.Color.G.ToString
            rgb53 = ColorDialog1.Color.B.ToString

            Try
                With Cmd
                    Tr = Conn.BeginTransaction
                    .CommandType = CommandType.Text
                    .CommandText = "update setting set rgb51=?,rgb52=?,rgb53=?"
                    .Connection = Conn
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@rgb51", rgb51)
                    .Parameters.AddWithValue("@rgb52", rgb52)
                    .Parameters.AddWithValue("@rgb53", rgb53)
                    .Transaction = Tr
                    .ExecuteNonQuery()
                    Tr.Commit()
                End With
            Catch ex As Exception
                If Tr IsNot Nothing AndAlso Tr.Connection IsNot Nothing Then Tr.Rollback()
                MsgBox("การทำงานผิดพลาด: " & ex.Message, MsgBoxStyle.Exclamation, "แจ้งผลการทำงาน")
            End Try
        End If
    End Sub

    Private Sub Bdefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bdefault.Click
        ' Answering No skips the reset entirely.
        If MsgBox("เปลี่ยนสีเป็นค่าปริยาย", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "โปรดยืนยัน") = MsgBoxResult.Yes Then
            Try
                With Cmd
                    Tr = Conn.BeginTransaction
                    .CommandType = CommandType.Text
                    ' One statement covers all fifteen columns, so the swatches are reset together
                    ' or not at all. The first swatch becomes R=255, G=250, B=215; the values are
                    ' written as quoted literals, like the strings the click handlers store.
                    Dim sql = "update setting set rgb11='" & 255 & "',rgb12='" & 250 & "',rgb13='" & 215 & "',"
                    sql = sql & "rgb21='" & 225 & "',rgb22='" & 255 & "',rgb23='" & 215 & "',"
                    sql = sql & "rgb31='" & 215 & "',rgb32='" & 245 & "',rgb33='" & 255 & "',"
                    sql = sql & "rgb41='" & 245 & "',rgb42='" & 225 & "',rgb43='" & 210 & "',"
                    sql = sql & "rgb51='" & 255 & "',rgb52='" & 233 & "',rgb53='" & 233 & "'"
                    .CommandText = sql
                    .Connection = Conn
                    ' Clears parameters left over from an earlier swatch click; this statement has
                    ' no placeholders.
                    .Parameters.Clear()
                    .Transaction = Tr
                    .ExecuteNonQuery()
                    Tr.Commit()
                    ' The shared values change only after Commit succeeds, so a failed update
                    ' leaves memory and the swatches as they were. These must match the literals
                    ' in the SQL above.
                    rgb11 = "255" : rgb12 = "250" : rgb13 = "215"
                    rgb21 = "225" : rgb22 = "255" : rgb23 = "215"
                    rgb31 = "215" : rgb32 = "245" : rgb33 = "255"
                    rgb41 = "245" : rgb42 = "225" : rgb43 = "210"
                    rgb51 = "255" : rgb52 = "233" : rgb53 = "233"
                    ' Repaints all five swatches from the reset values.
                    color_to_txt()
                End With
            Catch ex As Exception
                If Tr IsNot Nothing AndAlso Tr.Connection IsNot Nothing Then Tr.Rollback()
                MsgBox("การทำงานผิดพลาด: " & ex.Message, MsgBoxStyle.Exclamation, "แจ้งผลการทำงาน")
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Turns the fifteen shared strings into swatch colours. CInt throws on non-numeric text, and
    ''' Color.FromArgb throws for any component outside 0 to 255. The alpha is always 255.
    ''' </summary>
    Sub color_to_txt()
        Trgb1.BackColor = Color.FromArgb(CInt(rgb11), CInt(rgb12), CInt(rgb13))
        Trgb2.BackColor = Color.FromArgb(CInt(rgb21), CInt(rgb22), CInt(rgb23))
        Trgb3.BackColor = Color.FromArgb(CInt(rgb31), CInt(rgb32), CInt(rgb33))
        Trgb4.BackColor = Color.FromArgb(CInt(rgb41), CInt(rgb42), CInt(rgb43))
        Trgb5.BackColor = Color.FromArgb(CInt(rgb51), CInt(rgb52), CInt(rgb53))
    End Sub

End Class
