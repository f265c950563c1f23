''' <summary>
''' The Jet behaviours of the database replacement that the forms' SQL rests on, through the
''' program's own OleDb classes (reached by reflection: System.Data.dll has types of the same name).
''' </summary>
Public Class JetTests

    Private Function Command(ByVal text As String, ParamArray values() As Object) As Object
        Dim asm = GetType(frmLogin).Assembly
        Dim conn = Activator.CreateInstance(asm.GetType("System.Data.OleDb.OleDbConnection"))
        conn.ConnectionString = strconn
        conn.Open()
        Dim cmd = Activator.CreateInstance(asm.GetType("System.Data.OleDb.OleDbCommand"))
        cmd.Connection = conn
        cmd.CommandText = text
        For i = 0 To values.Length - 1
            cmd.Parameters.AddWithValue("@v" & (values.Length - i), values(i))
        Next
        Return cmd
    End Function

    <Fact>
    Public Sub Text_dates_and_numbers_are_stored_typed_and_found_by_date_literals()
        Ui.Run(Sub()
                   Ui.Fresh()
                   For Each d In {#12/1/2026#, #12/15/2026#, #12/16/2026#}
                       Command("insert into sale(run_id,pay_date,pro_sum) values(?,?,?)", d.Day.ToString, CStr(d), "1,070.00").ExecuteNonQuery()
                   Next
                   Dim dt As New DataTable
                   dt.Load(Command("select run_id,pay_date,pro_sum from sale where pay_date between #12-01-2026# and #12-15-2026# order by run_id").ExecuteReader())
                   Assert.Equal({"1", "15"}, dt.Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString))
                   Assert.Equal(#12/15/2026#, dt.Rows(1)(1))
                   Assert.Equal(1070.0, dt.Rows(1)(2))
                   Assert.Equal(2140.0, CDbl(Command("select sum(pro_sum) from sale where run_id<>?", "16").ExecuteScalar()))
               End Sub)
    End Sub

End Class
