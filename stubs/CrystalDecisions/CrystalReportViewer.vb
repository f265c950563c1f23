' Stand-in for the Crystal Reports viewer: shows the rows of the report's data tables in a
' read-only grid. See ReportClass.vb.
Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits Control

        Private ReadOnly rowsGrid As New DataGridView
        Private _source As Object

        Public Property ActiveViewIndex As Integer
        Public Property DisplayGroupTree As Boolean
        Public Property BorderStyle As System.Windows.Forms.BorderStyle

        Public Sub New()
            rowsGrid.Dock = DockStyle.Fill
            rowsGrid.ReadOnly = True
            rowsGrid.AllowUserToAddRows = False
            Controls.Add(rowsGrid)
        End Sub

        Public Property ReportSource() As Object
            Get
                Return _source
            End Get
            Set(ByVal value As Object)
                _source = value
                rowsGrid.DataSource = Nothing
                Dim report = TryCast(value, ReportClass)
                If report Is Nothing OrElse report.DataSource Is Nothing Then Return
                ' Unlike Crystal's viewer, which renders the report layout, this stub shows only
                ' the first table with rows, as plain grid rows.
                For Each table As DataTable In report.DataSource.Tables
                    If table.Rows.Count > 0 Then
                        rowsGrid.DataSource = table
                        Return
                    End If
                Next
            End Set
        End Property

    End Class

End Namespace
