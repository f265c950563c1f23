' The report's layout lives in a Crystal .rpt file, which is not in the sources; the class
' is the report the viewer shows (see stubs/CrystalDecisions).
Public Class rptMember
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
