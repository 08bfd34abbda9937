Imports CrystalDecisions.CrystalReports.Engine

'The report of a calculation, laid out over the tables of DataSet1.
Public Class CrystalReport1
    Inherits ReportClass
End Class
