' Stand-in for the Crystal Reports runtime's report classes: not the real engine. It keeps the
' data set a report is given, so that CrystalReportViewer can show it.
Imports System.Data

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Friend DataSource As DataSet

        Public Sub SetDataSource(ByVal dataSet As DataSet)
            DataSource = dataSet
        End Sub
    End Class

    Public Class ReportClass
        Inherits ReportDocument
    End Class

End Namespace
