' Not compiled (Compile Remove in MyMinimart.vbproj): handlers of an older menu, moved unchanged from frmMain.3.vb. No control raises them, and frmRegister, frmemployee and frmUsing are not in the sources.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub TS_register_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim frm As New frmRegister
        frm.Show()
    End Sub

    Private Sub TS_employee_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim frm As New frmemployee
        frm.Show()
    End Sub

    Private Sub TS_using_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim frm As New frmUsing
        frm.Show()
    End Sub
End Class
