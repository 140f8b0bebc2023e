''' <summary>
''' Wrapper of the report CrystalReport1.rpt, shown by Form8.
''' </summary>
Public Class CrystalReport1
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
