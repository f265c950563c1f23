''' <summary>Repair-job screen (frmFix), opened from the menu's repair button.</summary>
Public Class FixTests

    ''' <summary>A new frmFix from the menu, connected to the database of this test.</summary>
    Friend Shared Function OpenFix() As frmFix
        ' The old frmFix is disposed so that the menu button creates a new form bound to this
        ' test's database, not one left from an earlier test.
        App.frmFix.Dispose()
        App.frmMenu.Show()
        App.frmMenu.Bfix.PerformClick()
        ' Tab 0 is the job entry tab; tests that search switch to tab 1 themselves.
        App.frmFix.TabControl1.SelectTab(0)
        Return App.frmFix
    End Function

    ''' <summary>A saved job, written straight to the database.</summary>
    Friend Shared Sub SeedJob(ByVal id As String, ByVal cus As String, ByVal tel As String, ByVal status As String,
                              Optional ByVal received As String = "2024-03-10 00:00:00", Optional ByVal pro As String = "001")
        ' The nine ? placeholders take, in order: id, received date, customer, phone, a serial of
        ' "SN-" plus the id, product id, status, and the received date again for both dtp_give and
        ' dtp_assure. Brand, manager, claim device 1 and claim address 2 are fixed at '001',
        ' Tassure is 0, and the money fields are 100 cost, 300 charged and 200 profit.
        Ui.Sql("insert into fix(Trun_id,dtp_receive,Tcus,Ttel,Tsn,Tpro,Tbrand,Tmanage,Tstatus,dtp_give,dtp_assure,Tassure,Tcost,Tcost_cus,Tmoney," &
               "TCdevice1,TCto1,TCdevice2,TCto2) values(?,?,?,?,?,?,'001','001',?,?,?,0,100,300,200,'001','','','001')",
               id, received, cus, tel, "SN-" & id, pro, status, received, received)
    End Sub

    <Fact>
    Public Sub Registers_a_job_and_opens_it_again()
        Ui.Run(Sub()
                   Ui.Fresh()
                   Ui.Sql("insert into groupcus values('001','Notebook')")
                   Ui.Sql("insert into brand values('001','Acer')")
                   Ui.Sql("insert into datamanager values('001','Backup')")
                   Dim f = OpenFix()
                   ' On an empty fix table the first automatic job number is 00001, and the user
                   ' box is filled from login_name.
                   f.Badd.PerformClick()
                   Assert.Equal("00001", f.Trun_id.Text)
                   Assert.Equal(login_name, f.Tuser.Text)
                   f.Tcus.Text = "Somchai"
                   f.Ttel.Text = "0812345678"
                   f.Bpro.PerformClick()
                   ' Each picker opens its lookup list, and double-clicking row 0 takes the single
                   ' '001' entry seeded above.
                   Ui.DoubleClick(f.dgvgrppro, 0)
                   f.Bbrand.PerformClick()
                   Ui.DoubleClick(f.dgvbrand, 0)
                   f.Bmanage.PerformClick()
                   Ui.DoubleClick(f.dgvdataman, 0)
                   f.Ccd.Checked = True
                   f.Cmouse.Checked = True
                   f.Bstatus.PerformClick()
                   Ui.DoubleClick(f.dgvstatus, 0)
                   f.Tassure.Text = "30"
                   f.Tcost.Text = "500"
                   f.Tcost_cus.Text = "1200"
                   f.Bsave.PerformClick()
                   Assert.Equal("บันทึกข้อมูลเสร็จสมบูรณ์แล้ว", Ui.Messages.Last)
                   ' The nine accessory flags joined in column order give a '1' for Ccd (first)
                   ' and for Cmouse (sixth) and a '0' for every other flag.
                   Assert.Equal("100001000", Ui.Sql("select Ccd||Csp||Cbag||Cac||Cadap||Cmouse||Cusb||Ckb||Cbox from fix"))
                   ' The stored profit is the charge minus the cost: 1200 - 500 = 700.
                   Assert.Equal(700.0, Ui.Sql("select Tmoney from fix where Trun_id='00001'"))

                   f.Badd.PerformClick()
                   Assert.Equal("00002", f.Trun_id.Text)
                   ' Cancel must clear the proposed 00002, and that number must not be saved,
                   ' since the later search finds one job only.
                   f.Bcancel.PerformClick()
                   Assert.Equal("", f.Trun_id.Text)

                   f.TabControl1.SelectTab(1)
                   f.Bsearch_cus.PerformClick()
                   Assert.Equal(1, f.dgvfix.RowCount)
                   Ui.DoubleClick(f.dgvfix, 0)
                   ' Opening a job from the list must switch back to the entry tab with every
                   ' field filled, including the names looked up from the ids.
                   Assert.Equal(0, f.TabControl1.SelectedIndex)
                   ' The status read back is the default given to a new job, since no status text
                   ' was typed before saving.
                   Assert.Equal({"00001", "Somchai", "0812345678", "Notebook", "Acer", "Backup", "กำลังซ่อม", "700"},
                                {f.Trun_id.Text, f.Tcus.Text, f.Ttel.Text, f.Tpro_name.Text, f.Tbrand_name.Text, f.Tmanage_name.Text, f.Tstatus.Text, f.Tmoney.Text})
                   Assert.True(f.Ccd.Checked And f.Cmouse.Checked And Not f.Cbox.Checked)
                   ' With Tassure 30 the warranty end is the return date plus 30 days.
                   Assert.Equal(f.dtp_give.Value.Date.AddDays(30), f.dtp_assure.Value.Date)
                   ' A loaded job starts in view mode: edit is enabled and save is not until Bedit
                   ' is clicked.
                   Assert.True(f.Bedit.Enabled And Not f.Bsave.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub Edits_and_deletes_a_job_after_confirmation()
        Ui.Run(Sub()
                   Ui.Fresh()
                   SeedJob("00001", "Somchai", "0811111111", "กำลังซ่อม")
                   Dim f = OpenFix()
                   f.TabControl1.SelectTab(1)
                   f.Bsearch_cus.PerformClick()
                   Ui.DoubleClick(f.dgvfix, 0)
                   f.Bedit.PerformClick()
                   f.Tcus.Text = "Somsak"
                   f.Bsave.PerformClick()
                   ' Saving after Bedit must update the existing row rather than insert a second
                   ' one, as the count of 1 below confirms.
                   Assert.Equal("Somsak", Ui.Sql("select Tcus from fix where Trun_id='00001'"))
                   Assert.Equal(1L, Ui.Sql("select count(*) from fix"))

                   ' The first delete is answered No and must leave the row; the second is
                   ' answered Yes and must remove it, clear the form and disable Bdel.
                   Ui.Answers.Enqueue(DialogResult.No)
                   f.Bdel.PerformClick()
                   Assert.Equal(1L, Ui.Sql("select count(*) from fix"))
                   Ui.Answers.Enqueue(DialogResult.Yes)
                   f.Bdel.PerformClick()
                   Assert.Equal(0L, Ui.Sql("select count(*) from fix"))
                   Assert.Equal("", f.Tcus.Text)
                   Assert.False(f.Bdel.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub Searches_jobs_and_colours_them_by_status()
        Ui.Run(Sub()
                   Ui.Fresh()
                   SeedJob("00001", "Somchai", "0811111111", "กำลังซ่อม", "2024-03-10 00:00:00", "001")
                   SeedJob("00002", "Anan", "0822222222", "ซ่อมเสร็จแล้ว", "2024-04-20 00:00:00", "002")
                   SeedJob("00003", "Anong", "0833333333", "PO", "2024-05-30 00:00:00", "002")
                   Dim f = OpenFix()
                   f.TabControl1.SelectTab(1)
                   ' found lists the job numbers in the grid's first column, joined by commas in
                   ' row order.
                   Dim found = Function() String.Join(",", f.dgvfix.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value.ToString))

                   ' "0822" matches only the phone of job 00002, and Enter in the box must search
                   ' just as the button does.
                   f.Tsearch_by_no.Text = "0822"
                   Ui.Press(f.Tsearch_by_no, Chr(13))
                   Assert.Equal("00002", found())
                   f.Tsearch_by_no.Text = "SN-00003"
                   f.Bsearch_cus.PerformClick()
                   Assert.Equal("00003", found())
                   ' "Ano" matches Anong but not Anan, so only 00003 is listed.
                   f.Tsearch_by_no.Text = "Ano"
                   f.Bsearch_cus.PerformClick()
                   Assert.Equal("00003", found())

                   f.Rsearch_by_pro.Checked = True
                   f.Tsearch_by_pro_id.Text = "002"
                   f.Bsearch_cus.PerformClick()
                   ' Product id 002 belongs to jobs 00002 and 00003.
                   Assert.Equal("00002,00003", found())

                   f.Rsearch_by_date.Checked = True
                   f.dtpsearch_by_date1.Value = New Date(2024, 3, 10)
                   ' The range 2024-03-10 to 2024-04-20 includes both end days, so jobs 00001 and
                   ' 00002 are found and 00003 (2024-05-30) is not.
                   f.dtpsearch_by_date2.Value = New Date(2024, 4, 20)
                   f.Bsearch_cus.PerformClick()
                   Assert.Equal("00001,00002", found())
                   ' Each row is coloured by its status: the first status uses rgb11 to rgb13, and
                   ' the finished-repair status uses rgb21 to rgb23.
                   Assert.Equal(Color.FromArgb(CInt(rgb11), CInt(rgb12), CInt(rgb13)), f.dgvfix.Rows(0).DefaultCellStyle.BackColor)
                   Assert.Equal(Color.FromArgb(CInt(rgb21), CInt(rgb22), CInt(rgb23)), f.dgvfix.Rows(1).DefaultCellStyle.BackColor)

                   ' A range with no jobs must show the Psearch panel, which BnodataOK then hides.
                   f.dtpsearch_by_date1.Value = New Date(2023, 1, 1)
                   f.dtpsearch_by_date2.Value = New Date(2023, 1, 2)
                   f.Bsearch_cus.PerformClick()
                   Assert.True(f.Psearch.Visible)
                   f.BnodataOK.PerformClick()
                   Assert.False(f.Psearch.Visible)

                   f.Bfix_status.PerformClick()
                   Assert.True(f.Pfix_status.Visible)
                   ' Row 6 of the status list is PO, the status of job 00003 only.
                   Ui.DoubleClick(f.dgvfix_status, 6)
                   Assert.Equal("PO", f.Tfix_status.Text)
                   Assert.False(f.Pfix_status.Visible)
                   f.Bfix_search_status.PerformClick()
                   Assert.Equal("00003", found())
               End Sub)
    End Sub

    <Fact>
    Public Sub Manual_number_needs_six_characters_and_must_be_unused()
        Ui.Run(Sub()
                   Ui.Fresh()
                   ' The seeded id has six characters, the same length as the manual ids tried
                   ' below, yet the automatic number below is still 00001.
                   SeedJob("000009", "Somchai", "0811111111", "PO")
                   Dim f = OpenFix()
                   f.Badd.PerformClick()
                   Assert.Equal("00001", f.Trun_id.Text)
                   f.Cfix_manual_NO.Checked = True
                   Assert.True(f.Trun_id.Enabled)
                   ' "R12" has three characters; moving focus to Tcus runs the length check on it,
                   ' which rejects it, unticks the manual box and restores the automatic 00001.
                   f.Trun_id.Text = "R12"
                   f.Tcus.Focus()
                   Assert.Equal("เลขที่ใบรับซ่อมนี้ ต้องมีความยาวมากกว่า 5 ตัว", Ui.Messages.Last)
                   Assert.False(f.Cfix_manual_NO.Checked)
                   Assert.Equal("00001", f.Trun_id.Text)

                   f.Cfix_manual_NO.Checked = True
                   ' A six-character id that is already used is rejected with the in-use message
                   ' and the automatic number comes back.
                   f.Trun_id.Text = "000009"
                   f.Tcus.Focus()
                   Assert.Equal("เลขที่ใบรับซ่อมนี้ถูกใช้งานแล้ว", Ui.Messages.Last)
                   Assert.Equal("00001", f.Trun_id.Text)

                   f.Cfix_manual_NO.Checked = True
                   ' R00001 passes both checks, and the job saves under it.
                   f.Trun_id.Text = "R00001"
                   f.Tcus.Focus()
                   f.Tcus.Text = "Anan"
                   f.Bsave.PerformClick()
                   Assert.Equal("Anan", Ui.Sql("select Tcus from fix where Trun_id='R00001'"))
                   f.Badd.PerformClick()
                   ' After the manual save the next automatic number is still 00001.
                   Assert.Equal("00001", f.Trun_id.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Warranty_end_and_profit_follow_their_boxes()
        Ui.Run(Sub()
                   Ui.Fresh()
                   Dim f = OpenFix()
                   f.Badd.PerformClick()
                   f.dtp_give.Value = New Date(2024, 1, 10)
                   f.Tassure.Text = "30"
                   ' 2024-01-10 plus 30 days is 2024-02-09, since January has 31 days.
                   Assert.Equal(New Date(2024, 2, 9), f.dtp_assure.Value.Date)
                   ' Changing the return date also moves the warranty end: 2024-02-01 plus 30 days
                   ' is 2024-03-02, because February 2024 has 29 days.
                   f.dtp_give.Value = New Date(2024, 2, 1)
                   Assert.Equal(New Date(2024, 3, 2), f.dtp_assure.Value.Date)
                   ' An empty warranty box counts as 0 days, so the end date equals the return
                   ' date.
                   f.Tassure.Text = ""
                   Assert.Equal(New Date(2024, 2, 1), f.dtp_assure.Value.Date)
                   Dim key As New KeyPressEventArgs("a"c)
                   ' A letter typed into Tassure must be marked handled, which keeps the box to
                   ' digits.
                   Ui.Raise(f.Tassure, "OnKeyPress", key)
                   Assert.True(key.Handled)

                   f.Tcost.Text = "1500"
                   f.Tcost_cus.Text = "1200"
                   ' Profit is the charge minus the cost: 1200 - 1500 = -300.00, and 2500.50 -
                   ' 1500 = 1,000.50 with a thousands separator.
                   Assert.Equal("-300.00", f.Tmoney.Text)
                   f.Tcost_cus.Text = "2500.50"
                   Assert.Equal("1,000.50", f.Tmoney.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Customer_picker_copies_a_past_job()
        Ui.Run(Sub()
                   Ui.Fresh()
                   Ui.Sql("insert into groupcus values('001','Notebook')")
                   Ui.Sql("insert into brand values('001','Acer')")
                   SeedJob("00001", "Somchai", "0811111111", "PO")
                   Dim f = OpenFix()
                   f.Badd.PerformClick()
                   ' The partial name "Somc" must find the one past job for Somchai.
                   f.Tcus.Text = "Somc"
                   f.Bcus.PerformClick()
                   Assert.Equal(1, f.dgvcus_src.RowCount)
                   ' Using only the name copies the name and phone and leaves the product empty.
                   f.CMS_use_name.PerformClick()
                   Assert.Equal({"Somchai", "0811111111", ""}, {f.Tcus.Text, f.Ttel.Text, f.Tpro_id.Text})
                   f.Bcus.PerformClick()
                   ' Using the whole job also copies product, brand and serial, with names looked
                   ' up from the seeded ids.
                   f.CMS_use_all.PerformClick()
                   Assert.Equal({"001", "Notebook", "001", "Acer", "SN-00001"}, {f.Tpro_id.Text, f.Tpro_name.Text, f.Tbrand_id.Text, f.Tbrand_name.Text, f.Tsn.Text})
                   f.Bcus.PerformClick()
                   ' Using only the name after a full copy must clear the product, brand and
                   ' serial fields again.
                   f.CMS_use_name.PerformClick()
                   Assert.Equal({"", "", "", ""}, {f.Tpro_id.Text, f.Tbrand_id.Text, f.Tbrand_name.Text, f.Tsn.Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub Brand_add_after_an_edit_left_by_closing_the_panel_inserts_a_new_brand()
        Ui.Run(Sub()
                   Ui.Fresh()
                   Ui.Sql("insert into brand values('001','Acer')")
                   Dim f = OpenFix()
                   f.Badd.PerformClick()
                   f.Bbrand.PerformClick()
                   ' Edit mode is entered and then left by closing the panel, without saving or
                   ' cancelling.
                   f.Bedit_brand.PerformClick()
                   f.Bclose_brand.PerformClick()
                   f.Bbrand.PerformClick()
                   f.Badd_brand.PerformClick()
                   f.Tbrand_name2.Text = "Asus"
                   f.Bsave_brand.PerformClick()
                   ' Both rows must remain, showing that the add saved Asus as a new 002 instead
                   ' of overwriting the brand left in edit mode.
                   Assert.Equal("001 Acer|002 Asus", Ui.Sql("select group_concat(brand_id||' '||brand_name,'|') from brand"))
               End Sub)
    End Sub

    <Fact>
    Public Sub Claim_slots_open_for_claim_statuses_and_take_picked_entries()
        Ui.Run(Sub()
                   Ui.Fresh()
                   Dim f = OpenFix()
                   f.Badd.PerformClick()
                   ' The claim group is disabled for a new job until a claim status is picked; row
                   ' 5 of the status list is one such status.
                   Assert.False(f.Gclaim.Enabled)
                   f.Bstatus.PerformClick()
                   Ui.DoubleClick(f.dgvstatus, 5)
                   Assert.Equal("รอเคลมอุปกรณ์", f.Tstatus.Text)
                   Assert.True(f.Gclaim.Enabled)

                   f.BCdevice1.PerformClick()
                   f.BaddCpro.PerformClick()
                   ' On an empty claimpro table the proposed id is 001.
                   Assert.Equal("001", f.TaddCpro_id.Text)
                   f.TaddCpro_name.Text = "Adapter"
                   f.BsaveCpro.PerformClick()
                   Assert.Equal("Adapter", Ui.Sql("select claim_pro_name from claimpro where claim_pro_id='001'"))
                   ' Picking the saved entry fills claim slot 1 and hides the device panel.
                   Ui.DoubleClick(f.dgvCpro, 0)
                   Assert.Equal({"001", "Adapter"}, {f.TCpro_id1.Text, f.TCpro_name1.Text})
                   Assert.False(f.Pclaim_pro.Visible)

                   f.BCto2.PerformClick()
                   f.BaddCadd.PerformClick()
                   f.TaddCadd_name.Text = "Service centre"
                   f.BsaveCadd.PerformClick()
                   Ui.DoubleClick(f.dgvCadd, 0)
                   Assert.Equal({"001", "Service centre"}, {f.TCadd_id2.Text, f.TCadd_name2.Text})

                   ' Clearing slot 1 must empty its device name and leave slot 2's address in
                   ' place.
                   f.BclearCadd1.PerformClick()
                   Assert.Equal("", f.TCpro_name1.Text)
                   Assert.Equal("Service centre", f.TCadd_name2.Text)

                   f.Bstatus.PerformClick()
                   ' Picking status row 0 again must disable the claim group.
                   Ui.DoubleClick(f.dgvstatus, 0)
                   Assert.False(f.Gclaim.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub Lookups_refuse_to_delete_entries_a_job_uses()
        Ui.Run(Sub()
                   Ui.Fresh()
                   ' In each lookup table '001' is referenced by the seeded job (as product,
                   ' brand, manager, claim device 1 and claim address 2) and '002' is referenced
                   ' by no job.
                   For Each t In {"groupcus", "brand", "datamanager", "claimpro", "claimaddress"}
                       Ui.Sql("insert into " & t & " values('001','used')")
                       Ui.Sql("insert into " & t & " values('002','free')")
                   Next
                   SeedJob("00001", "Somchai", "0811111111", "PO")
                   Dim f = OpenFix()
                   f.Badd.PerformClick()
                   f.Bstatus.PerformClick()
                   ' Status row 6 (PO) is picked before the loop, which goes on to open the claim
                   ' pickers.
                   Ui.DoubleClick(f.dgvstatus, 6)
                   Dim pickers = {f.Bpro, f.Bbrand, f.Bmanage, f.BCdevice1, f.BCto1}
                   Dim grids = {f.dgvgrppro, f.dgvbrand, f.dgvdataman, f.dgvCpro, f.dgvCadd}
                   Dim dels = {f.Bdel_pro, f.Bdel_brand, f.Bdel_data, f.BdelCpro, f.BdelCadd}
                   Dim tables = {"groupcus", "brand", "datamanager", "claimpro", "claimaddress"}
                   ' The five arrays line up by index, so picker i opens grid i, whose delete
                   ' button is dels(i) and whose table is tables(i).
                   For i = 0 To 4
                       pickers(i).PerformClick()
                       grids(i).CurrentCell = grids(i).Rows(0).Cells(0)
                       Ui.Messages.Clear()
                       dels(i).PerformClick()
                       ' Deleting row 0 ('001') must be refused with exactly one message saying
                       ' the entry is in use.
                       Assert.Contains("กำลังใช้งานอยู่ในระบบ", Ui.Messages.Single)
                       grids(i).CurrentCell = grids(i).Rows(1).Cells(0)
                       Ui.Answers.Enqueue(DialogResult.Yes)
                       dels(i).PerformClick()
                       ' Row 1 ('002') is deleted after a Yes answer, leaving only '001' in the
                       ' table.
                       Assert.Equal(1L, Ui.Sql("select count(*) from " & tables(i)))
                   Next
               End Sub)
    End Sub

End Class
