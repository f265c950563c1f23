''' <summary>Customers (frmmember) and their report, opened as frmMain opens them (New frmmember).</summary>
Public Class MemberTests

    ''' <summary>A fresh database with the walk-in customer 00000 and two customers.</summary>
    Friend Shared Sub Members()
        ' Ui.Fresh comes first so that the walk-in customer 00000 and these two inserts are the
        ' whole table. The tests rely on exactly 3 rows and on 00002 being the highest id.
        Ui.Fresh()
        Ui.Sql("insert into member values ('00001','','สมชาย ใจดี','ร้านสมชาย','1 ถนนสุขุมวิท','021','','')")
        Ui.Sql("insert into member values ('00002','','วิภา ศรีสุข','บริษัท ฟ้าใส','2 ถนนพหลโยธิน','022','','')")
    End Sub

    ''' <summary>
    ''' The data is seeded before the form is built, because the tests read the grid right after
    ''' Show. A New instance is used, as frmMain does, so each test gets a form of its own.
    ''' </summary>
    Private Shared Function Opened() As frmmember
        Members()
        Dim f As New frmmember
        f.Show()
        Return f
    End Function

    ''' <summary>
    ''' Makes the row whose first cell equals id the current one, as a click does before Edit or
    ''' Delete. With no match the selection stays where it was. The loop visits every row, so a
    ''' later duplicate would win.
    ''' </summary>
    Private Shared Sub Pick(ByVal f As frmmember, ByVal id As String)
        For Each r As DataGridViewRow In f.dgvmember.Rows
            If r.Cells(0).Value.ToString = id Then f.dgvmember.CurrentCell = r.Cells(0)
        Next
    End Sub

    ''' <summary>
    ''' Text is set directly and a key-up is raised after it, because the forms' searches are
    ''' checked right after that event. It is Friend so PayTests can drive its customer search box
    ''' the same way.
    ''' </summary>
    Friend Shared Sub KeyUp(ByVal box As Control)
        Ui.Raise(box, "OnKeyUp", New KeyEventArgs(Keys.A))
    End Sub

    <Fact>
    Public Sub Opening_lists_customers_and_typing_searches_id_name_and_shop()
        Ui.Run(Sub()
                   Dim f = Opened()
                   ' Three rows: the walk-in customer plus the two inserted ones.
                   Assert.Equal(3, f.dgvmember.RowCount)
                   ' Each key matches 00002 on a different column (id, customer name, shop name)
                   ' and matches nothing of 00001 or 00000. The single result is also loaded into
                   ' Tid.
                   For Each key In {"00002", "วิภา", "ฟ้าใส"}
                       f.Tkeywordcus.Text = key
                       KeyUp(f.Tkeywordcus)
                       Assert.Equal(1, f.dgvmember.RowCount)
                       Assert.Equal("00002", f.Tid.Text)
                   Next
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub Add_saves_a_new_customer_with_the_next_id()
        Ui.Run(Sub()
                   Dim f = Opened()
                   f.Badd.PerformClick()
                   ' Badd proposes the highest id plus one, 00002 + 1 = 00003, keeping the
                   ' five-digit zero padding.
                   Assert.Equal("00003", f.Tid.Text)
                   f.Tname.Text = "มานี มีนา"
                   f.Bsave.PerformClick()
                   Assert.Equal("มานี มีนา", Ui.Sql("select member_name from member where member_id='00003'"))
                   ' The grid is reloaded after the save: the 3 seeded rows plus the new one.
                   Assert.Equal(4, f.dgvmember.RowCount)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub Edit_saves_the_changes()
        Ui.Run(Sub()
                   Dim f = Opened()
                   Pick(f, "00001")
                   f.Bedit.PerformClick()
                   f.Ttel.Text = "099"
                   f.Bsave.PerformClick()
                   Assert.Equal("099", Ui.Sql("select member_tel from member where member_id='00001'"))
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub Add_after_Edit_inserts_and_leaves_the_edited_customer()
        Ui.Run(Sub()
                   Dim f = Opened()
                   Pick(f, "00001")
                   f.Bedit.PerformClick()
                   ' Badd pressed while an edit is open must switch to inserting. The second check
                   ' proves that row 00001 was not overwritten with the new name.
                   f.Badd.PerformClick()
                   f.Tname.Text = "มานี มีนา"
                   f.Bsave.PerformClick()
                   Assert.Equal("มานี มีนา", Ui.Sql("select member_name from member where member_id='00003'"))
                   Assert.Equal("สมชาย ใจดี", Ui.Sql("select member_name from member where member_id='00001'"))
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub Cancel_leaves_add_mode_without_saving()
        Ui.Run(Sub()
                   Dim f = Opened()
                   f.Badd.PerformClick()
                   f.Tname.Text = "มานี มีนา"
                   f.Bcancel.PerformClick()
                   ' Cancel clears the id, puts the buttons back in the browse state and writes
                   ' nothing, so the count stays at the 3 seeded rows.
                   Assert.Equal("", f.Tid.Text)
                   Assert.False(f.Bsave.Enabled)
                   Assert.True(f.Badd.Enabled)
                   Assert.Equal(3L, Ui.Sql("select count(*) from member"))
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub Delete_removes_a_customer_without_sales()
        Ui.Run(Sub()
                   Dim f = Opened()
                   Pick(f, "00002")
                   Ui.Answers.Enqueue(DialogResult.Yes)
                   ' Once the confirmation is answered Yes, the row goes from both the table and
                   ' the grid, leaving 2 rows.
                   f.Bdel.PerformClick()
                   Assert.Equal(0L, Ui.Sql("select count(*) from member where member_id='00002'"))
                   Assert.Equal(2, f.dgvmember.RowCount)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub Delete_is_refused_for_00000_and_for_a_customer_with_sales()
        Ui.Run(Sub()
                   Dim f = Opened()
                   ' An unpaid sale makes 00001 a customer in use. Both deletes end in the refusal
                   ' messages asserted below, in the order tried, and the count stays at 3.
                   PayTests.Sale("000001", "00001", "2024-03-10", 535, False)
                   Pick(f, "00000")
                   f.Bdel.PerformClick()
                   Pick(f, "00001")
                   f.Bdel.PerformClick()
                   Assert.Equal({"ไม่อนุญาตให้ลบชื่อนี้", "มีข้อมูลลูกค้ารหัส : 00001 กำลังใช้งานอยู่ในระบบ"}, Ui.Messages)
                   Assert.Equal(3L, Ui.Sql("select count(*) from member"))
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub Without_the_member_permit_the_buttons_are_locked()
        Ui.Run(Sub()
                   Ui.Fresh()
                   ' The permit is a shared value that the form reads, so it is set before the
                   ' form is created and shown. A disabled panel also disables every button inside
                   ' it.
                   permit_member = "0"
                   Dim f As New frmmember
                   f.Show()
                   Assert.False(f.PmemberOrp.Enabled)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub Print_shows_the_listed_customers_in_the_report()
        Ui.Run(Sub()
                   Dim f = Opened()
                   f.Tkeywordcus.Text = "ฟ้าใส"
                   KeyUp(f.Tkeywordcus)
                   ' The report gets only the rows left by the search, not the whole customer
                   ' table, which is why a single row, 00002, is expected.
                   f.Bprint.PerformClick()
                   ' Single also checks that exactly one report viewer is open.
                   Dim viewer = Application.OpenForms.OfType(Of frmrptMember).Single()
                   Dim rows = CType(viewer.crvMember.ReportSource, rptMember).DataSource.Tables("dtMember").Rows
                   Assert.Equal({"00002"}, rows.Cast(Of DataRow).Select(Function(r) r(0).ToString))
                   Assert.Equal("2 ถนนพหลโยธิน", rows(0)("member_address"))
                   viewer.Close()
                   f.Close()
               End Sub)
    End Sub

End Class
