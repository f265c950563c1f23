' Stand-in for the Crystal Reports runtime (SAP), which can't be had here. A report keeps the
' DataSet it is given; the viewer shows the rows of its tables in a read-only grid, so the
' report's content can be seen. Only the members MyMinimart calls are here.
Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportClass
        Private _data As DataSet

        Public Sub SetDataSource(ByVal dataSet As DataSet)
            _data = dataSet
        End Sub

        Public ReadOnly Property DataSource() As DataSet
            Get
                Return _data
            End Get
        End Property
    End Class

End Namespace
