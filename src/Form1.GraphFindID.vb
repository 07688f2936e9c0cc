' Draws logged values onto the CH_LineMain chart and scans IDs 1 to 247 for a device that answers.
' graphDist has two modes. With L = 1 it plots the whole DGV_Int_Log grid as one "Internal" line.
' Otherwise it appends one timestamped point per DGV_InputReg row on each call. The shared counter
' log_line_count drives both modes: at zero the chart is rebuilt and its series are created, it
' widens the X-axis label interval, and it is reset after an internal plot. B_FindID_Click
' prepares the UI and then runs findsensorid synchronously.
Imports System.IO.Ports
Imports System.Windows.Forms.DataVisualization
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports PdfSharp
Imports PdfSharp.Drawing
Imports PdfSharp.Pdf

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Sub graphDist(L As Integer)

        ' The chart is rebuilt only while the counter is zero. Later calls depend on ChartAreas(0)
        ' and on the series made during that first pass.
        If log_line_count = 0 Then
            CH_LineMain.Series.Clear()
            CH_LineMain.Titles.Clear()
            CH_LineMain.ChartAreas.Clear()
            CH_LineMain.ChartAreas.Add(0)
            CH_LineMain.Titles.Add(TB_TitleText.Text)
            CH_LineMain.ChartAreas(0).AxisX.LabelStyle.Angle = 90
            CH_LineMain.ChartAreas(0).AxisX.Interval = 1
            CH_LineMain.ChartAreas(0).AxisX.MajorGrid.LineColor = Color.LightBlue
            CH_LineMain.ChartAreas(0).AxisY.MajorGrid.LineColor = Color.LightBlue
            CH_LineMain.ChartAreas(0).AxisY.LabelStyle.ForeColor = Color.Black
            CH_LineMain.ChartAreas(0).AxisX.LabelStyle.ForeColor = Color.Black
            CH_LineMain.ChartAreas(0).AxisY.Title = TB_VertText.Text
            CH_LineMain.ChartAreas(0).AxisX.ScaleView.Zoomable = True
            CH_LineMain.ChartAreas(0).AxisX.ScrollBar.IsPositionedInside = True
            CH_LineMain.ChartAreas(0).CursorX.IsUserEnabled = True
            CH_LineMain.ChartAreas(0).CursorX.IsUserSelectionEnabled = True
        End If

        ' These cursor styles are set again on every call, whether or not the chart was just
        ' rebuilt.
        With CH_LineMain.ChartAreas(0).CursorX
            .LineWidth = 2
            .LineDashStyle = ChartDashStyle.DashDot
            .LineColor = Color.Red
            .SelectionColor = Color.Yellow
        End With
        CH_LineMain.ChartAreas(0).AxisX.ScaleView.Zoomable = True

        Dim j As Integer
        Dim topSeriesName As String
        Dim timeStamp As String
        Dim s As Integer
        Dim D_Interval As Integer

        ' Spaces the X labels by grid size. For example, 102 rows gives Int(100 / 50) = 2, so the
        ' interval becomes 3.
        D_Interval = Int((DGV_Int_Log.RowCount - 2) / 50)
        CH_LineMain.ChartAreas(0).AxisX.Interval = D_Interval + 1

        If L = 1 Then
            Dim serie1 As New Series
            Dim cserie1 As New Series
            serie1.Name = "Internal"
            ' j has not been assigned yet, so this uses log_color(0).
            serie1.Color = log_color(j)
            serie1.ChartType = SeriesChartType.Line
            serie1.XValueType = ChartValueType.DateTime

            CH_LineMain.Series.Add(serie1)
            CH_LineMain.Series("Internal")("PointWidth") = "0.25"

            ' Walks the rows from index RowCount - 2 down to 0, so points are added in reverse row
            ' order and the last row is not plotted. Column 1 supplies X and column 0 supplies Y.
            For j = DGV_Int_Log.RowCount - 2 To 0 Step -1
                CH_LineMain.Series("Internal").Points.AddXY(DGV_Int_Log.Rows(j).Cells(1).Value, DGV_Int_Log.Rows(j).Cells(0).Value)
            Next

            CH_LineMain.Series("Internal").Enabled = True

            ' With the counter back at zero, the next call clears and rebuilds the chart.
            log_line_count = 0
        Else
            ' One timestamp is shared by every row in this call, so all series get their point at
            ' the same X.
            timeStamp = Convert.ToString(Now())
            s = 0

            For j = 0 To DGV_InputReg.RowCount - 1
                ' For example, a row named "T1" gets a companion series named "T1_top".
                topSeriesName = DGV_InputReg.Rows(j).Cells(0).Value & "_top"

                Dim serie1 As New Series
                Dim cserie1 As New Series


                ' Series are created only on the first pass. Later calls find them by the name in
                ' column 0, so those names must stay the same and be unique between calls.
                If log_line_count = 0 Then
                    serie1.Name = DGV_InputReg.Rows(j).Cells(0).Value
                    ' Sensor type 5 uses a fixed colour and adds a dark "_top" series that is
                    ' stacked above the base series.
                    If sentype = 5 Then
                        serie1.Color = Color.SkyBlue
                    Else
                        serie1.Color = log_color(j)
                    End If
                    serie1.ChartType = SeriesChartType.StackedArea
                    serie1.XValueType = ChartValueType.DateTime

                    CH_LineMain.Series.Add(serie1)
                    CH_LineMain.Series.Item(DGV_InputReg.Rows(j).Cells(0).Value)("PointWidth") = "0.25"

                    If sentype = 5 Then
                        cserie1.Name = topSeriesName
                        cserie1.Color = Color.DarkGray
                        cserie1.ChartType = SeriesChartType.StackedArea
                        cserie1.XValueType = ChartValueType.DateTime

                        CH_LineMain.Series.Add(cserie1)
                        CH_LineMain.Series(topSeriesName)("PointWidth") = "0.25"
                    End If

                End If


                ' Any exception while adding a point is swallowed, so the loop goes on to the next
                ' row.
                Try
                    ' View index 0 plots column 1, or columns 2 and 1 for type 5. Other views pick
                    ' the column by sentype: type 5 uses 5 and 4, type 6 uses 4, and all others
                    ' use column 1.
                    If CB_LineViewType.SelectedIndex = 0 Then
                        If sentype = 5 Then
                            CH_LineMain.Series.Item(DGV_InputReg.Rows(j).Cells(0).Value).Points.AddXY(timeStamp, DGV_InputReg.Rows(j).Cells(2).Value)
                            CH_LineMain.Series(topSeriesName).Points.AddXY(timeStamp, DGV_InputReg.Rows(j).Cells(1).Value)
                        Else
                            CH_LineMain.Series.Item(DGV_InputReg.Rows(j).Cells(0).Value).Points.AddXY(timeStamp, DGV_InputReg.Rows(j).Cells(1).Value)
                        End If

                    Else
                        Select Case sentype
                            Case 0
                                CH_LineMain.Series.Item(DGV_InputReg.Rows(j).Cells(0).Value).Points.AddXY(timeStamp, DGV_InputReg.Rows(j).Cells(1).Value)
                            Case 1
                                CH_LineMain.Series.Item(DGV_InputReg.Rows(j).Cells(0).Value).Points.AddXY(timeStamp, DGV_InputReg.Rows(j).Cells(1).Value)
                            Case 2
                                CH_LineMain.Series.Item(DGV_InputReg.Rows(j).Cells(0).Value).Points.AddXY(timeStamp, DGV_InputReg.Rows(j).Cells(1).Value)
                            Case 5
                                CH_LineMain.Series.Item(DGV_InputReg.Rows(j).Cells(0).Value).Points.AddXY(timeStamp, DGV_InputReg.Rows(j).Cells(5).Value)
                                CH_LineMain.Series(topSeriesName).Points.AddXY(timeStamp, DGV_InputReg.Rows(j).Cells(4).Value)
                            Case 6
                                CH_LineMain.Series.Item(DGV_InputReg.Rows(j).Cells(0).Value).Points.AddXY(timeStamp, DGV_InputReg.Rows(j).Cells(4).Value)
                            Case 7
                                CH_LineMain.Series.Item(DGV_InputReg.Rows(j).Cells(0).Value).Points.AddXY(timeStamp, DGV_InputReg.Rows(j).Cells(1).Value)
                            Case 8
                                CH_LineMain.Series.Item(DGV_InputReg.Rows(j).Cells(0).Value).Points.AddXY(timeStamp, DGV_InputReg.Rows(j).Cells(1).Value)
                            Case Else
                                CH_LineMain.Series.Item(DGV_InputReg.Rows(j).Cells(0).Value).Points.AddXY(timeStamp, DGV_InputReg.Rows(j).Cells(1).Value)
                        End Select
                    End If
                Catch ex As Exception

                End Try

                ' Uses the counter before this call's increment. With 100 lines logged, D_Interval
                ' is 2; if the interval is currently 2, it grows to 3. The interval therefore
                ' rises one step at a time.
                D_Interval = Int(log_line_count / 50)

                If D_Interval = CH_LineMain.ChartAreas(0).AxisX.Interval Then
                    CH_LineMain.ChartAreas(0).AxisX.Interval = D_Interval + 1
                End If

                s = 1
                If sentype = 5 Then
                    ' Visibility follows the checkbox in column 1 of DGV_GraphicLogging at the
                    ' same row index, so that grid needs at least as many rows as DGV_InputReg.
                    If DGV_GraphicLogging.Rows(j).Cells(1).Value = True Then
                        CH_LineMain.Series.Item(DGV_InputReg.Rows(j).Cells(0).Value).enabled = True
                        CH_LineMain.Series(topSeriesName).Enabled = True
                    Else
                        CH_LineMain.Series.Item(DGV_InputReg.Rows(j).Cells(0).Value).enabled = False
                        CH_LineMain.Series(topSeriesName).Enabled = False
                    End If
                Else
                    If DGV_GraphicLogging.Rows(j).Cells(1).Value = True Then
                        CH_LineMain.Series.Item(DGV_InputReg.Rows(j).Cells(0).Value).enabled = True
                    Else
                        CH_LineMain.Series.Item(DGV_InputReg.Rows(j).Cells(0).Value).enabled = False
                    End If
                End If

            Next

            ' Counts calls, not rows: it goes up once per appended time step.
            log_line_count += 1
        End If

    End Sub

    ''' <summary>
    ''' Refresh repaints the button right away, because findsensorid blocks this handler until the
    ''' scan ends.
    ''' </summary>
    Private Sub B_FindID_Click(sender As Object, e As EventArgs) Handles B_FindID.Click

        TB_FindID.Text = "1"
        TB_IDfound.Text = " "
        CBX_SensorRead.Checked = False
        B_FindID.Text = "Running"
        B_FindID.Refresh()
        findsensorid()

        B_FindID.Text = "Start"
    End Sub

    Sub findsensorid()
        Dim retc, i As Integer

        ' Each ID is sent a request, given delayT2R to reply, and then checked. A ReceiveCheck
        ' result of 0 counts as found; it is shown and the scan stops. If no ID answers,
        ' TB_IDfound keeps its blank text.
        For i = 1 To 247
            SendMod(i, 4, 300, 2)
            DelayMilSec(delayT2R)
            retc = ReceiveCheck(3)
            If retc = 0 Then

                TB_IDfound.Text = CStr(i)

                Exit For
            End If

            ' Shows the last ID that gave no reply and repaints it during the blocking loop, then
            ' waits 500 ms before trying the next ID.
            TB_FindID.Text = CStr(i)
            TB_FindID.Refresh()
            DelayMilSecNc(500)

        Next

    End Sub

End Class
