' Computes discharge over a weir with an uneven crest, given as station/elevation points in the
' Input grid, for a series of water surface elevations, and lists the results in the Output grid.
' Calc_Click steps the water surface from the starting to the maximum elevation and sums Q_ADJ
' over every pair of adjacent points. Q_ADJ clips each segment at the water line before Q_ENG
' computes the flow over it. Save and Report read the same grids and text boxes, so they show
' results only after Calc has run.
Imports System.IO
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Public Class Form1
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        Dim saveFileDialog1 As New SaveFileDialog()
        saveFileDialog1.Filter = "text files (*.txt)|*.txt|All files (*.*)|*.*"
        saveFileDialog1.FilterIndex = 2
        saveFileDialog1.RestoreDirectory = True

        Dim nRow, nRow2 As Integer

        If saveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Dim fileStream1 As Stream = saveFileDialog1.OpenFile()
            Using sw As New StreamWriter(fileStream1)
                sw.WriteLine("Uneven Weir Calculation")
                sw.WriteLine("Date: " & Date.Now)
                sw.WriteLine("***********************")
                sw.WriteLine("Weir Coefficient =  " & C.Text)
                sw.WriteLine("***********************")
                sw.WriteLine("Stations and Elevations")
                ' The loop stops before the grid's last row, matching the row range that
                ' Calc_Click reads.
                For nRow = 0 To Input.RowCount - 2
                    sw.WriteLine(Input.Item(0, nRow).Value + "  " + Input.Item(1, nRow).Value)
                Next
                sw.WriteLine("***********************")
                sw.WriteLine("Starting Water Surface Elevation =  " & LENGEL.Text)
                sw.WriteLine("Maximum Water Surface Elevation =  " & HENGEL.Text)
                sw.WriteLine("Step Size =  " & S.Text)
                sw.WriteLine("***********************")
                sw.WriteLine("Elevations and Discharges")
                ' Every Output row is written, because Calc_Click sizes Output exactly.
                For nRow2 = 0 To Output.RowCount - 1
                    sw.WriteLine(Output.Item(0, nRow2).Value.ToString + "  " + Output.Item(1, nRow2).Value.ToString)
                Next
                sw.Close()
            End Using
            fileStream1.Close()
        End If

    End Sub



    Private Sub Calc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Calc.Click
        Dim nRow, nR, i, nSteps As Integer
        Dim HeadW, HeadL, WSEL, Q As Double

        '1. check inputs are in order
        For nRow = 0 To Input.RowCount - 3
            ' Each station is compared with the next one, so the last pair ends at row RowCount -
            ' 2.
            If (Double.Parse(Input.Item(0, nRow).Value) >= Double.Parse(Input.Item(0, nRow + 1).Value)) Then
                MsgBox("The stations shall be in ascending sequence. Please check!")
                Exit Sub
            End If
        Next

        '2. do the calculations
        HeadW = HENGEL.Text
        HeadL = LENGEL.Text
        ' Assigning to an Integer rounds the quotient. For example, 100 to 105 with a step of 0.5
        ' gives 10 steps, but a step of 0.3 gives 16.67, which rounds to 17, so the last level is
        ' 105.1.
        nSteps = (HeadW - HeadL) / S.Text
        ' One row per level, including both end levels.
        Output.RowCount = nSteps + 1

        For nR = 0 To nSteps
            WSEL = HeadL + nR * S.Text
            Q = 0.0
            For i = 0 To Input.RowCount - 3
                'calculate the discharge over each subsection
                Q = Q + Q_ADJ(Input.Item(0, i).Value, Input.Item(1, i).Value, Input.Item(0, i + 1).Value, Input.Item(1, i + 1).Value, WSEL)
            Next
            Output.Item(0, nR).Value = WSEL
            ' The discharge is rounded and then formatted to one decimal, so it is stored as text.
            Output.Item(1, nR).Value = Math.Round(Q, 1).ToString("0.0")
        Next

    End Sub


    ''' <summary>
    ''' For a flat segment the water depth is constant, so Q = C·width·head^1.5; for example, C=3,
    ''' width 10 and head 2 give about 84.85. For a sloped segment the depth varies linearly along
    ''' the station, and integrating C·h^1.5 gives C/(2.5·slope)·(h1^2.5 − h2^2.5).
    ''' </summary>
    Private Function Q_ENG(ByVal STA1ST As Double, ByVal ELEV1ST As Double, ByVal STA2ND As Double, ByVal ELEV2ND As Double, ByVal ENGEL As Double)
        'calculate the discharge over each subsection using ENGLISH units
        Dim SLOPE, Q As Double
        If ELEV1ST = ELEV2ND Then
            Q = CType(C.Text, Double) * (STA2ND - STA1ST) * (ENGEL - ELEV1ST) ^ 1.5
        Else
            SLOPE = (ELEV2ND - ELEV1ST) / (STA2ND - STA1ST)
            Q = CType(C.Text, Double) / (2.5 * SLOPE) * ((ENGEL - ELEV1ST) ^ (2.5) - (ENGEL - ELEV2ND) ^ (2.5))
        End If
        Return Q
    End Function


    Private Function Q_ADJ(ByVal STA1 As Double, ByVal ELEV1 As Double, ByVal STA2 As Double, ByVal ELEV2 As Double, ByVal ENGEL As Double)
        'adjust the subsection's extents in order to match the water surface elevation
        Dim STA_ADJ, Q As Double
        ' Linear interpolation of the station where the crest line meets the water level. For
        ' example, stations 0 and 10 with elevations 100 and 102 meet water at 101 at station 5.
        ' On a flat segment this divides by zero, but then neither crossing branch uses STA_ADJ.
        STA_ADJ = ((ELEV2 - ENGEL) * STA1 + (ENGEL - ELEV1) * STA2) / (ELEV2 - ELEV1)
        If ELEV1 > ENGEL And ELEV2 < ENGEL Then
            ' When the left end is dry, only the part from the crossing to STA2 carries flow.
            Q = Q_ENG(STA_ADJ, ENGEL, STA2, ELEV2, ENGEL)
        ElseIf ELEV1 < ENGEL And ELEV2 > ENGEL Then
            ' Continuing the example, Q_ENG(0, 100, 5, 101, 101) covers only the submerged stretch
            ' from station 0 to 5.
            Q = Q_ENG(STA1, ELEV1, STA_ADJ, ENGEL, ENGEL)
        ElseIf ELEV1 >= ENGEL And ELEV2 >= ENGEL Then
            Q = 0.0
        Else
            ' Both ends are at or below the water, with at least one below, so the whole segment
            ' is submerged.
            Q = Q_ENG(STA1, ELEV1, STA2, ELEV2, ENGEL)
        End If
        Return Q
    End Function


    Private Sub ReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportToolStripMenuItem.Click
        Dim ds As New DataSet1()
        Dim Row1, Row2 As DataGridViewRow
        ' Cells are read by column name, so the Input grid must have the columns Sta and Elv.
        For Each Row1 In Input.Rows
            ds.Tables("DataTable1").Rows.Add(Row1.Cells("Sta").Value, Row1.Cells("Elv").Value)
        Next

        For Each Row2 In Output.Rows
            ds.Tables("DataTable2").Rows.Add(Row2.Cells("WSEL").Value, Row2.Cells("Disch").Value)
        Next
        ' The coefficient, the start elevation, the maximum elevation and the step form a single
        ' parameter row.
        ds.Tables("DataTable3").Rows.Add(C.Text, LENGEL.Text, HENGEL.Text, S.Text)
        Dim report As New CrystalReport1()
        report.SetDataSource(ds)
        Form2.CrystalReportViewer1.ReportSource = report
        ' The report is shown modally and Form2 is disposed after it closes.
        Form2.ShowDialog()
        Form2.Dispose()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        AboutBox1.ShowDialog()
        AboutBox1.Dispose()
    End Sub


    Private Sub pastefromclipboardtodatagridview(ByVal dgv As DataGridView)
        'This subroutine allows copy/paste to and from datagridview
        Dim NewLine() As Char = {Microsoft.VisualBasic.ControlChars.CrLf, Microsoft.VisualBasic.ControlChars.Lf}
        Dim Tab() As Char = {Microsoft.VisualBasic.ControlChars.Tab}
        Dim cbdata = Clipboard.GetDataObject
        ' Missing clipboard text becomes an empty string. Splitting on CR and LF with empty
        ' entries removed turns CRLF line endings into one row break.
        Dim RowSplitter() As String = CStr(If(cbdata?.GetData(DataFormats.Text), "")).Split(NewLine, System.StringSplitOptions.RemoveEmptyEntries)
        Dim ColumnSplitter() As String
        ' Pasting starts at the first selected cell, so a cell must be selected.
        Dim currentRowIndex As Integer = dgv.SelectedCells(0).RowIndex
        Dim currentColumnIndex As Integer = dgv.SelectedCells(0).ColumnIndex
        ' Grows the grid before writing. For example, with 5 rows, a start at row 3 and 4 lines, 3
        ' rows are added, giving 8.
        If dgv.Rows.Count <= (currentRowIndex + RowSplitter.Length) Then
            dgv.Rows.Add(currentRowIndex + RowSplitter.Length - dgv.Rows.Count + 1)
        End If
        For RowCount As Integer = 0 To RowSplitter.Length - 1
            ColumnSplitter = RowSplitter(RowCount).Split(Tab)
            For Colcount As Integer = 0 To ColumnSplitter.Length - 1
                ' Tab-separated values that fall past the last column are dropped.
                If dgv.ColumnCount - 1 >= (currentColumnIndex + Colcount) Then
                    dgv.Rows(currentRowIndex + RowCount).Cells(currentColumnIndex + Colcount).Value = ColumnSplitter(Colcount)
                End If
            Next
        Next
    End Sub

    Private Sub Input_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Input.KeyUp
        If Control.ModifierKeys = Keys.Control And e.KeyCode = Keys.V Then
            pastefromclipboardtodatagridview(Input)
        End If
    End Sub

    Private Sub Input_CellBeginEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles Input.CellBeginEdit
        ' Ctrl+V is for Input_KeyUp's paste, not for the cell's editor.
        If Control.ModifierKeys = Keys.Control Then e.Cancel = True
    End Sub

End Class
