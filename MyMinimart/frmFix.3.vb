' Drives the repair-job form: double-clicking a job in dgvfix loads its full record into the edit
' controls, and helper lookups fill in the names for the claim device, claim destination and the
' group and manager ids. The status, product-group, data-manager and customer panels are pickers
' that are open one at a time. Each opening button hides the other panels, re-enables their
' buttons and disables itself. Each panel closes either through its close button or by a
' double-click that copies the chosen row back into the form. Every query shares the Cmd, Conn and
' Dr objects, so each one clears the old parameters, fills a DataTable and closes Dr before any
' other query reuses them. The group panel's add button also proposes the next three-digit group
' code.
Imports System.Data.OleDb
Imports System.Data.SqlClient

Partial Public Class frmFix
    Inherits System.Windows.Forms.Form

    Private Sub dgvfix_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvfix.CellDoubleClick
        ' An enabled Bsave means an entry is still being made, and loading a job would overwrite
        ' those unsaved fields, so the load is refused until it is saved.
        If Bsave.Enabled = True Then
            MsgBox("กรุณาบันทึกรายการรับซ่อมให้เสร็จเรียบร้อยก่อน", vbInformation, "แจ้งผลการทำงาน")
            Exit Sub
        End If
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "select * from fix where Trun_id=?"
                ' The ? placeholder is positional, so the parameter name is only a label. The job
                ' id comes from the first column of the clicked grid row.
                .Parameters.AddWithValue("@Trun_id", dgvfix.CurrentRow.Cells(0).Value.ToString)
                Dr = .ExecuteReader
                If Dr.HasRows = True Then
                    Dim dt As New DataTable
                    dt.Clear()
                    ' Load reads the whole result into dt. Closing Dr straight after frees it for
                    ' show_Cpro1, show_Cadd1 and show_id, which reuse the same reader further
                    ' down.
                    dt.Load(Dr)
                    Dr.Close()
                    Trun_id.Text = dt.Rows(0).Item("Trun_id").ToString
                    ' CDate on a null date column raises an error that the Catch below reports.
                    ' The fields filled before that point keep their new values.
                    dtp_receive.Value = CDate(dt.Rows(0).Item("dtp_receive"))
                    Tuser.Text = dt.Rows(0).Item("Tuser").ToString
                    Tcus.Text = dt.Rows(0).Item("Tcus").ToString
                    Taddress.Text = dt.Rows(0).Item("Taddress").ToString
                    Ttel.Text = dt.Rows(0).Item("Ttel").ToString
                    Tpro_id.Text = dt.Rows(0).Item("Tpro").ToString
                    ' The fix row stores only the product, brand and manager ids, so their display
                    ' names are read from dgvfix columns 6, 7 and 11. Changing the grid's column
                    ' order would put the wrong text here.
                    Tpro_name.Text = dgvfix.CurrentRow.Cells(6).Value.ToString
                    Tbrand_id.Text = dt.Rows(0).Item("Tbrand").ToString
                    Tbrand_name.Text = dgvfix.CurrentRow.Cells(7).Value.ToString
                    Tmodel.Text = dt.Rows(0).Item("Tmodel").ToString
                    Tcolor.Text = dt.Rows(0).Item("Tcolor").ToString
                    Tsn.Text = dt.Rows(0).Item("Tsn").ToString
                    Tmanage_id.Text = dt.Rows(0).Item("Tmanage").ToString
                    Tmanage_name.Text = dgvfix.CurrentRow.Cells(11).Value.ToString

                    ' Each accessory flag becomes a checkbox: only the text "1" checks it, and any
                    ' other value, including null, clears it.
                    If dt.Rows(0).Item("Ccd").ToString = "1" Then
                        Ccd.CheckState = CheckState.Checked
                    Else
                        Ccd.CheckState = CheckState.Unchecked
                    End If

                    If dt.Rows(0).Item("Csp").ToString = "1" Then
                        Csp.CheckState = CheckState.Checked
                    Else
                        Csp.CheckState = CheckState.Unchecked
                    End If

                    If dt.Rows(0).Item("Cbag").ToString = "1" Then
                        Cbag.CheckState = CheckState.Checked
                    Else
                        Cbag.CheckState = CheckState.Unchecked
                    End If

                    If dt.Rows(0).Item("Cac").ToString = "1" Then
                        Cac.CheckState = CheckState.Checked
                    Else
                        Cac.CheckState = CheckState.Unchecked
                    End If

                    If dt.Rows(0).Item("Cadap").ToString = "1" Then
                        Cadap.CheckState = CheckState.Checked
                    Else
                        Cadap.CheckState = CheckState.Unchecked
                    End If

                    If dt.Rows(0).Item("Cmouse").ToString = "1" Then
                        Cmouse.CheckState = CheckState.Checked
                    Else
                        Cmouse.CheckState = CheckState.Unchecked
                    End If

                    If dt.Rows(0).Item("Cusb").ToString = "1" Then
                        Cusb.CheckState = CheckState.Checked
                    Else
                        Cusb.CheckState = CheckState.Unchecked
                    End If

                    If dt.Rows(0).Item("Ckb").ToString = "1" Then
                        Ckb.CheckState = CheckState.Checked
                    Else
                        Ckb.CheckState = CheckState.Unchecked
                    End If

                    If dt.Rows(0).Item("Cbox").ToString = "1" Then
                        Cbox.CheckState = CheckState.Checked
                    Else
                        Cbox.CheckState = CheckState.Unchecked
                    End If
                    Tother.Text = dt.Rows(0).Item("Tother").ToString
                    Tlost.Text = dt.Rows(0).Item("Tlost").ToString
                    Tarai.Text = dt.Rows(0).Item("Tarai").ToString
                    Tmoney_rate.Text = dt.Rows(0).Item("Tmoney_rate").ToString
                    dtp_give.Value = CDate(dt.Rows(0).Item("dtp_give"))
                    Tstatus.Text = dt.Rows(0).Item("Tstatus").ToString
                    Tassure.Text = dt.Rows(0).Item("Tassure").ToString
                    dtp_assure.Value = CDate(dt.Rows(0).Item("dtp_assure"))
                    Tcost.Text = dt.Rows(0).Item("Tcost").ToString
                    Tcost_cus.Text = dt.Rows(0).Item("Tcost_cus").ToString
                    Tmoney.Text = dt.Rows(0).Item("Tmoney").ToString


                    ' When the claim device id is empty, the name box is cleared instead of looked
                    ' up. Otherwise the previous job's name would stay beside an empty id. The
                    ' same pattern follows for the destination and for the second claim slot.
                    TCpro_id1.Text = dt.Rows(0).Item("TCdevice1").ToString
                    If TCpro_id1.Text <> "" Then
                        show_Cpro1()
                    Else
                        TCpro_name1.Clear()
                    End If
                    TCbrand1.Text = dt.Rows(0).Item("TCbrand1").ToString
                    TCadd_id1.Text = dt.Rows(0).Item("TCto1").ToString
                    If TCadd_id1.Text <> "" Then
                        show_Cadd1()
                    Else
                        TCadd_name1.Clear()
                    End If
                    TCsend1.Text = dt.Rows(0).Item("TCsend1").ToString
                    TCreceive1.Text = dt.Rows(0).Item("TCreceive1").ToString

                    TCpro_id2.Text = dt.Rows(0).Item("TCdevice2").ToString
                    If TCpro_id2.Text <> "" Then
                        show_Cpro2()
                    Else
                        TCpro_name2.Clear()
                    End If
                    TCbrand2.Text = dt.Rows(0).Item("TCbrand2").ToString
                    TCadd_id2.Text = dt.Rows(0).Item("TCto2").ToString
                    If TCadd_id2.Text <> "" Then
                        show_Cadd2()
                    Else
                        TCadd_name2.Clear()
                    End If
                    TCsend2.Text = dt.Rows(0).Item("TCsend2").ToString
                    TCreceive2.Text = dt.Rows(0).Item("TCreceive2").ToString
                    ' show_id runs after Tpro_id and Tmanage_id have been set from the fix row and
                    ' overwrites them with ids found from the grid's grp_name and dm_name text.
                    ' Where both lookups succeed, the name-based ids are the ones left on screen.
                    show_id()
                    ' The claim group box is editable only for these two status values.
                    ' dgvstatus_CellDoubleClick applies the same test, so the two must stay in
                    ' step.
                    If Tstatus.Text = "รอเคลมอุปกรณ์" Or Tstatus.Text = "PO" Then
                        Gclaim.Enabled = True
                    Else
                        Gclaim.Enabled = False
                    End If
                    show_pic()
                    even_bttn(False)
                    TabControl1.SelectTab(0)
                Else
                    Dr.Close()
                    ' When the id is not found, the job grid is unbound and shown empty, not left
                    ' showing the old list.
                    dgvfix.DataSource = Nothing
                    MsgBox("ไม่มีรายการสินค้าที่ค้นหา", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
                End If
            End With
        Catch ex As Exception
            ' Any error during the load is shown to the user with its message text.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "แจ้งผลการทำงาน")
        End Try

    End Sub

    ''' <summary>
    ''' Finds the claim device name for the id in TCpro_id1. The join on fix means a name is
    ''' returned only if some job already references that id in TCdevice1. With no row, or on any
    ''' error, TCpro_name1 keeps its previous text.
    ''' </summary>
    Public Sub show_Cpro1()
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select cp.claim_pro_name from fix f,claimpro cp where f.TCdevice1=cp.claim_pro_id and cp.claim_pro_id= ?"
                .Parameters.AddWithValue("@claim_pro_id", TCpro_id1.Text)
                Dr = .ExecuteReader
                If Dr.HasRows = True Then
                    Dim dt As New DataTable
                    dt.Clear()
                    dt.Load(Dr)
                    Dr.Close()
                    TCpro_name1.Text = dt.Rows(0).Item("claim_pro_name").ToString
                Else
                    Dr.Close()
                End If
            End With
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same lookup as show_Cpro1, but for the second claim slot: it matches TCdevice2 and fills
    ''' TCpro_name2, which is left unchanged when nothing matches or the query fails.
    ''' </summary>
    Public Sub show_Cpro2()
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select cp.claim_pro_name from fix f,claimpro cp where f.TCdevice2=cp.claim_pro_id and cp.claim_pro_id= ?"
                .Parameters.AddWithValue("@claim_pro_id", TCpro_id2.Text)
                Dr = .ExecuteReader
                If Dr.HasRows = True Then
                    Dim dt As New DataTable
                    dt.Clear()
                    dt.Load(Dr)
                    Dr.Close()
                    TCpro_name2.Text = dt.Rows(0).Item("claim_pro_name").ToString
                Else
                    Dr.Close()
                End If
            End With
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Finds the claim destination name for TCadd_id1 through claimaddress. A name is returned only
    ''' if some job's TCto1 holds that id. Failures are silently ignored, and TCadd_name1 then keeps
    ''' its text.
    ''' </summary>
    Public Sub show_Cadd1()
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select ca.claim_add_name from fix f,claimaddress ca where f.TCto1=ca.claim_add_id and ca.claim_add_id= ?"
                .Parameters.AddWithValue("@claim_add_id", TCadd_id1.Text)
                Dr = .ExecuteReader
                If Dr.HasRows = True Then
                    Dim dt As New DataTable
                    dt.Clear()
                    dt.Load(Dr)
                    Dr.Close()
                    TCadd_name1.Text = dt.Rows(0).Item("claim_add_name").ToString
                Else
                    Dr.Close()
                End If
            End With
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Second-slot version of show_Cadd1: it matches TCto2 and writes TCadd_name2, leaving it
    ''' unchanged when nothing is found.
    ''' </summary>
    Public Sub show_Cadd2()
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select ca.claim_add_name from fix f,claimaddress ca where f.TCto2=ca.claim_add_id and ca.claim_add_id= ?"
                .Parameters.AddWithValue("@claim_add_id", TCadd_id2.Text)
                Dr = .ExecuteReader
                If Dr.HasRows = True Then
                    Dim dt As New DataTable
                    dt.Clear()
                    dt.Load(Dr)
                    Dr.Close()
                    TCadd_name2.Text = dt.Rows(0).Item("claim_add_name").ToString
                Else
                    Dr.Close()
                End If
            End With
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Turns the current dgvfix row's grp_name and dm_name text back into grp_id and dm_id.
    ''' </summary>
    Public Sub show_id()
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                ' fix appears in FROM without a join condition, so the matching group and manager
                ' pair is repeated once per fix row. Only row 0 is read, so the repeats do not
                ' change the result.
                .CommandText = "Select g.grp_id,dm.dm_id From fix f,groupcus g,datamanager dm where g.grp_name=? and dm.dm_name=?"
                ' The cells are looked up by column name, so dgvfix must expose columns named
                ' grp_name and dm_name. If either name has no match, no row returns and both ids
                ' stay as they were.
                .Parameters.AddWithValue("@grp_name", dgvfix.CurrentRow.Cells("grp_name").Value.ToString)
                .Parameters.AddWithValue("@dm_name", dgvfix.CurrentRow.Cells("dm_name").Value.ToString)
                Dr = .ExecuteReader
                If Dr.HasRows = True Then
                    Dim dt As New DataTable
                    dt.Clear()
                    dt.Load(Dr)
                    Dr.Close()
                    Tpro_id.Text = dt.Rows(0).Item("grp_id").ToString
                    Tmanage_id.Text = dt.Rows(0).Item("dm_id").ToString
                Else
                    Dr.Close()
                End If
            End With
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens the status picker. The other three panels are hidden and their buttons re-enabled
    ''' first, so only one picker is ever open. Bstatus is disabled while the panel is showing so it
    ''' cannot be reopened.
    ''' </summary>
    Private Sub Bstatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bstatus.Click
        If (Pcus.Visible = True) Or (Pshowgroup.Visible = True) Or (Pbrand.Visible = True) Or (Pdataman.Visible = True) Then
            Pcus.Visible = False
            Pshowgroup.Visible = False
            Pbrand.Visible = False
            Pdataman.Visible = False

            Bcus.Enabled = True
            Bpro.Enabled = True
            Bbrand.Enabled = True
            Bmanage.Enabled = True
        End If
        Pstatus.Visible = True
        Bstatus.Enabled = False
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                ' Every status row is listed with no filter. Column 0 must hold the status text,
                ' because dgvstatus_CellDoubleClick copies that column into Tstatus.
                .CommandText = "Select * From status"
                Dr = .ExecuteReader
                If Dr.HasRows = True Then
                    Dim dt As New DataTable
                    dt.Clear()
                    dt.Load(Dr)
                    Dr.Close()
                    With dgvstatus
                        .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 9.75, FontStyle.Regular)
                        .DefaultCellStyle.Font = New Font("Tahoma", 9.75, FontStyle.Regular)
                        .DataSource = dt
                    End With
                Else
                    Dr.Close()
                    ' An empty status table unbinds the grid. Query errors are swallowed by the
                    ' empty Catch, leaving the panel open with whatever it showed before.
                    dgvstatus.DataSource = Nothing
                End If
            End With
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Closing the panel re-enables Bstatus so it can be opened again.
    ''' </summary>
    Private Sub BclosePstatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BclosePstatus.Click
        Pstatus.Visible = False
        Bstatus.Enabled = True
    End Sub

    ''' <summary>
    ''' Copies the chosen status, closes the picker and re-applies the claim-group rule that the job
    ''' loader also uses.
    ''' </summary>
    Private Sub dgvstatus_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvstatus.CellDoubleClick
        Tstatus.Text = dgvstatus.CurrentRow.Cells(0).Value.ToString
        Pstatus.Visible = False
        Bstatus.Enabled = True
        If Tstatus.Text = "รอเคลมอุปกรณ์" Or Tstatus.Text = "PO" Then
            Gclaim.Enabled = True
        Else
            Gclaim.Enabled = False
        End If
    End Sub


    ''' <summary>
    ''' Opens the product-group picker in browse mode: add, delete and edit are on, save is off and
    ''' the name box is locked until add or edit is chosen. The grid is filled from the current
    ''' search text, and an empty search lists every group.
    ''' </summary>
    Private Sub Bpro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bpro.Click
        If (Pcus.Visible = True) Or (Pbrand.Visible = True) Or (Pdataman.Visible = True) Or (Pstatus.Visible = True) Then
            Pcus.Visible = False
            Pbrand.Visible = False
            Pdataman.Visible = False
            Pstatus.Visible = False

            Bcus.Enabled = True
            Bbrand.Enabled = True
            Bmanage.Enabled = True
            Bstatus.Enabled = True
        End If
        Pshowgroup.Visible = True
        Bpro.Enabled = False

        Badd_pro.Enabled = True
        Bdel_pro.Enabled = True
        Bedit_pro.Enabled = True
        Bsave_pro.Enabled = False

        Tgrp_name.Enabled = False
        Tsearchgrp.Focus()
        showgroupcus(Tsearchgrp.Text)
    End Sub


    ''' <summary>
    ''' The group list is re-queried on every key release, so it follows the text as it is typed.
    ''' </summary>
    Private Sub Tsearchgrp_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Tsearchgrp.KeyUp
        showgroupcus(Tsearchgrp.Text)
    End Sub

    ''' <summary>
    ''' Matches the keyword anywhere in grp_name. For example, "note" becomes "%note%", and an empty
    ''' keyword becomes "%%", which matches every non-null name. Column 0 is the id and column 1 the
    ''' name; the double-click handler reads those positions.
    ''' </summary>
    Public Sub showgroupcus(ByVal keywordgroup As String)
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select * From groupcus where grp_name Like ?"
                .Parameters.AddWithValue("@keyword", "%" & keywordgroup & "%")
                Dr = .ExecuteReader
                If Dr.HasRows = True Then
                    Dim dt As New DataTable
                    dt.Clear()
                    dt.Load(Dr)
                    Dr.Close()
                    With dgvgrppro
                        .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 9.75, FontStyle.Regular)
                        .DefaultCellStyle.Font = New Font("Tahoma", 9.75, FontStyle.Regular)
                        .DataSource = dt
                        .Columns(0).Width = 80
                        .Columns(0).HeaderText = "รหัสสินค้า"
                        .Columns(1).HeaderText = "ชื่อสินค้า"
                    End With
                Else
                    Dr.Close()
                    ' With no match, the grid is unbound, so its RowCount drops to zero and the
                    ' double-click handler does nothing.
                    dgvgrppro.DataSource = Nothing
                End If
            End With
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Closing the group panel re-enables Bpro.
    ''' </summary>
    Private Sub bttnexit_grp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttnexit_grp.Click
        Pshowgroup.Visible = False
        Bpro.Enabled = True
    End Sub

    Private Sub dgvgrppro_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvgrppro.CellContentClick

    End Sub
    ''' <summary>
    ''' The RowCount guard skips the copy when the list is empty. Otherwise the chosen group's id
    ''' and name are written into the job's product fields and the panel closes.
    ''' </summary>
    Private Sub dgvgrppro_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvgrppro.CellDoubleClick
        If dgvgrppro.RowCount > 0 Then
            Tpro_id.Text = dgvgrppro.CurrentRow.Cells(0).Value.ToString
            Tpro_name.Text = dgvgrppro.CurrentRow.Cells(1).Value.ToString
            Pshowgroup.Visible = False
            Bpro.Enabled = True

        End If
    End Sub

    Private Sub dgvdataman_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvdataman.CellContentClick

    End Sub

    ''' <summary>
    ''' Opens the data-manager picker using the same one-panel-at-a-time pattern as the other
    ''' pickers, fills it from the current Tdataman text and puts the manager-editing buttons into
    ''' browse mode with Tdm_name locked.
    ''' </summary>
    Private Sub Bmanage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bmanage.Click

        If (Pcus.Visible = True) Or (Pshowgroup.Visible = True) Or (Pbrand.Visible = True) Or (Pstatus.Visible = True) Then
            Pcus.Visible = False
            Pshowgroup.Visible = False
            Pbrand.Visible = False
            Pstatus.Visible = False


            Bcus.Enabled = True
            Bpro.Enabled = True
            Bbrand.Enabled = True
            Bstatus.Enabled = True
        End If
        Bmanage.Enabled = False
        Pdataman.Visible = True
        show_data_man(Tdataman.Text)
        Tdataman.Focus()
        Badd_data.Enabled = True
        Bdel_data.Enabled = True
        Bedit_data.Enabled = True
        Bsave_data.Enabled = False
        Tdm_name.Enabled = False
    End Sub

    ''' <summary>
    ''' Substring search on dm_name. An empty keyword lists every named row, and no match unbinds
    ''' dgvdataman. Column 0 is the id and column 1 the name, which is what the double-click copies.
    ''' </summary>
    Public Sub show_data_man(ByVal keyword As String)
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select * From datamanager where dm_name Like ?"
                .Parameters.AddWithValue("@keyword", "%" & keyword & "%")
                Dr = .ExecuteReader
                If Dr.HasRows = True Then
                    Dim dt As New DataTable
                    dt.Clear()
                    dt.Load(Dr)
                    Dr.Close()
                    With dgvdataman
                        .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 9.75, FontStyle.Regular)
                        .DefaultCellStyle.Font = New Font("Tahoma", 9.75, FontStyle.Regular)
                        .DataSource = dt
                        .Columns(0).Width = 80
                        .Columns(0).HeaderText = "รหัส"
                        .Columns(1).HeaderText = "การจัดการข้อมูล"
                    End With
                Else
                    Dr.Close()
                    dgvdataman.DataSource = Nothing
                End If
            End With
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Every change to the search text re-queries the list, so typing filters it one character at a
    ''' time.
    ''' </summary>
    Private Sub Tdataman_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tdataman.TextChanged
        show_data_man(Tdataman.Text)
    End Sub

    ''' <summary>
    ''' Closing the panel re-enables Bmanage.
    ''' </summary>
    Private Sub BclosePdataman_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BclosePdataman.Click
        Pdataman.Visible = False
        Bmanage.Enabled = True
    End Sub

    ''' <summary>
    ''' Copies the chosen manager's id and name into the job when the list has rows, then closes the
    ''' panel.
    ''' </summary>
    Private Sub dgvdataman_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvdataman.CellDoubleClick
        If dgvdataman.RowCount > 0 Then
            Tmanage_id.Text = dgvdataman.CurrentRow.Cells(0).Value.ToString
            Tmanage_name.Text = dgvdataman.CurrentRow.Cells(1).Value.ToString
            Pdataman.Visible = False
            Bmanage.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Opens the customer search pre-filled with the job's current customer name. The list
    ''' therefore starts filtered to earlier jobs for that name, or shows every job when the name is
    ''' blank.
    ''' </summary>
    Private Sub Bcus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bcus.Click
        If (Pshowgroup.Visible = True) Or (Pbrand.Visible = True) Or (Pdataman.Visible = True) Or (Pstatus.Visible = True) Then
            Pshowgroup.Visible = False
            Pbrand.Visible = False
            Pdataman.Visible = False
            Pstatus.Visible = False

            Bpro.Enabled = True
            Bbrand.Enabled = True
            Bmanage.Enabled = True
            Bstatus.Enabled = True
        End If
        Tcus_src.Text = Tcus.Text
        Bcus.Enabled = False
        Pcus.Visible = True
        show_data_cus(Tcus_src.Text.Trim)
        Tcus_src.Focus()

    End Sub

    ''' <summary>
    ''' Closing the customer panel re-enables Bcus.
    ''' </summary>
    Private Sub Bclose_cus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bclose_cus.Click
        Bcus.Enabled = True
        Pcus.Visible = False
    End Sub

    Private Sub Bsearchcus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bsearchcus.Click
        show_data_cus(Tcus_src.Text.Trim)
    End Sub

    ''' <summary>
    ''' Unlike the group and manager searches, the customer search runs only when Enter is pressed
    ''' or Bsearchcus is clicked, not on every key.
    ''' </summary>
    Private Sub Tcus_src_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Tcus_src.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            show_data_cus(Tcus_src.Text.Trim)
        End If
    End Sub


    ''' <summary>
    ''' Searches past jobs, matching one keyword against customer name, phone or serial number. Each
    ''' ? is positional, so the same value is added three times, once per placeholder. The inner
    ''' joins list a job only if its product and brand ids resolve in groupcus and brand. Each
    ''' matching job is its own row, so a customer with three jobs appears three times.
    ''' </summary>
    Public Sub show_data_cus(ByVal keyword As String)
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select f.Tcus,f.Taddress,f.Ttel,g.grp_name,b.brand_name,f.Tmodel,f.Tcolor,f.Tsn,f.Tpro,f.Tbrand From fix f,groupcus g,brand b where f.Tpro=g.grp_id and f.TBrand=b.brand_id and (f.Tcus Like ? Or f.Ttel like ? Or f.Tsn like ?)"
                .Parameters.AddWithValue("@keyword_cus", "%" & keyword & "%")
                .Parameters.AddWithValue("@keyword_tel", "%" & keyword & "%")
                .Parameters.AddWithValue("@keyword_sn", "%" & keyword & "%")
                Dr = .ExecuteReader
                If Dr.HasRows = True Then
                    Dim dt As New DataTable
                    dt.Clear()
                    dt.Load(Dr)
                    Dr.Close()
                    With dgvcus_src
                        .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 9.75, FontStyle.Regular)
                        .DefaultCellStyle.Font = New Font("Tahoma", 9.75, FontStyle.Regular)
                        .DataSource = dt
                        .Columns(0).HeaderText = "ชื่อลูกค้า"
                        .Columns(1).HeaderText = "ที่อยู่"
                        .Columns(2).HeaderText = "เบอร์โทรศัพท์"
                        .Columns(3).HeaderText = "สินค้า"
                        .Columns(4).HeaderText = "ยี่ห้อ"
                        .Columns(5).HeaderText = "รุ่น"
                        .Columns(6).HeaderText = "สี"
                        .Columns(7).HeaderText = "Serial Number"
                        ' Columns 8 and 9 hold the product and brand ids. They are hidden but kept
                        ' in the grid, because CMS_use_all reads them by name.
                        .Columns(8).Visible = False
                        .Columns(9).Visible = False
                    End With
                Else
                    Dr.Close()
                    dgvcus_src.DataSource = Nothing
                End If
            End With
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Copies only the selected row's name, address and phone into the job, looking each cell up by
    ''' column name. Nothing happens when the result list is empty.
    ''' </summary>
    Private Sub CMS_use_name_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS_use_name.Click
        If dgvcus_src.RowCount > 0 Then
            Tcus.Text = dgvcus_src.CurrentRow.Cells("Tcus").Value.ToString
            Taddress.Text = dgvcus_src.CurrentRow.Cells("Taddress").Value.ToString
            Ttel.Text = dgvcus_src.CurrentRow.Cells("Ttel").Value.ToString
            ' Only the contact details are copied. The device fields, Tpro_id and Tbrand_id are emptied so no
            ' device from the chosen past job is carried into this one.
            Tpro_name.Text = ""
            Tbrand_name.Text = ""
            Tmodel.Text = ""
            Tcolor.Text = ""
            Tsn.Text = ""
            Tpro_id.Text = ""
            Tbrand_id.Text = ""
            Pcus.Visible = False
            Bcus.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Copies the contact details and the full device description. This includes the hidden Tpro
    ''' and Tbrand id columns, so the job points at the same product group and brand as the chosen
    ''' past job.
    ''' </summary>
    Private Sub CMS_use_all_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS_use_all.Click
        If dgvcus_src.RowCount > 0 Then
            Tcus.Text = dgvcus_src.CurrentRow.Cells("Tcus").Value.ToString
            Taddress.Text = dgvcus_src.CurrentRow.Cells("Taddress").Value.ToString
            Ttel.Text = dgvcus_src.CurrentRow.Cells("Ttel").Value.ToString
            Tpro_id.Text = dgvcus_src.CurrentRow.Cells("Tpro").Value.ToString
            Tpro_name.Text = dgvcus_src.CurrentRow.Cells("grp_name").Value.ToString
            Tbrand_id.Text = dgvcus_src.CurrentRow.Cells("Tbrand").Value.ToString
            Tbrand_name.Text = dgvcus_src.CurrentRow.Cells("brand_name").Value.ToString
            Tmodel.Text = dgvcus_src.CurrentRow.Cells("Tmodel").Value.ToString
            Tcolor.Text = dgvcus_src.CurrentRow.Cells("Tcolor").Value.ToString
            Tsn.Text = dgvcus_src.CurrentRow.Cells("Tsn").Value.ToString

            Pcus.Visible = False
            Bcus.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Switches the group panel to add mode: browse buttons off, save on, and an empty, editable
    ''' name box ready for typing. It then proposes the next group code.
    ''' </summary>
    Private Sub Badd_pro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Badd_pro.Click
        Badd_pro.Enabled = False
        Bdel_pro.Enabled = False
        Bedit_pro.Enabled = False
        Bsave_pro.Enabled = True
        Tgrp_name.Enabled = True
        Tgrp_name.Clear()
        Tgrp_id.Clear()
        Tgrp_name.Focus()

        Dim obj As Object
        Dim NewGRP As Integer
        With Cmd
            .CommandType = CommandType.Text
            .Parameters.Clear()
            .Connection = Conn
            .CommandText = "SELECT MAX(grp_id) FROM groupcus"
            obj = .ExecuteScalar()
            ' MAX over an empty table returns null, which arrives as DBNull, so the first code is
            ' 1, shown as "001".
            If IsDBNull(obj) Then
                NewGRP = 1
                Tgrp_id.Text = NewGRP.ToString("000")
            Else
                ' Otherwise the maximum is taken plus one. For example, a stored maximum of 7 or
                ' "007" becomes 8, shown as "008". The "000" format pads to at least three digits,
                ' so 1000 prints as "1000". This method has no Try, so a query or conversion error
                ' propagates out of the click handler.
                NewGRP = CInt(.ExecuteScalar()) + 1
                Tgrp_id.Text = NewGRP.ToString("000")
            End If
        End With

    End Sub

End Class
