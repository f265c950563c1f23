''' <summary>
''' Sets this form's title bar to program_name when the form loads, before it is shown.
''' </summary>
Public Class frmrptReportSale2

    Private Sub frmrptReportSale2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = program_name
    End Sub
End Class
