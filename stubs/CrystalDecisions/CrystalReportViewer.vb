' Stand-in for the Crystal Reports viewer control: not the real renderer. It shows the data set of
' the report it is given, each table with its column names and its rows, as read-only text.
Imports System.Data
Imports System.Text
Imports System.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits UserControl

        Private ReadOnly view As New TextBox With {.Multiline = True, .ReadOnly = True, .WordWrap = False, .ScrollBars = ScrollBars.Both, .Dock = DockStyle.Fill}
        Private source As Object

        Public Sub New()
            Controls.Add(view)
        End Sub

        Public Property ReportSource As Object
            Get
                Return source
            End Get
            Set(ByVal value As Object)
                source = value
                Dim report = TryCast(value, ReportDocument)
                If report Is Nothing OrElse report.DataSource Is Nothing Then
                    view.Text = ""
                    Return
                End If
                Dim text As New StringBuilder()
                For Each table As DataTable In report.DataSource.Tables
                    text.AppendLine(table.TableName)
                    text.AppendLine(String.Join(vbTab, table.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName)))
                    For Each row As DataRow In table.Rows
                        text.AppendLine(String.Join(vbTab, row.ItemArray))
                    Next
                    text.AppendLine()
                Next
                view.Text = text.ToString()
            End Set
        End Property
    End Class

End Namespace
