Imports System.IO
Imports System.Windows.Forms.DataVisualization.Charting

''' <summary>
''' What the poll in mainloop and Timer2 call: the sensor rows, reading the holding registers,
''' logging and the charts.
''' </summary>
Partial Public Class Form1

    ''' <summary>
    ''' One DGV_InputReg row per sensor (sennumid(0) of them), with the same rows in the graphic
    ''' logging and bar graph pickers; PB_Numsen runs over the sensors.
    ''' </summary>
    Public Sub NumRows()
        Dim k As Integer
        numofsensors = Math.Max(sennumid(0), 1)
        DGV_InputReg.Rows.Clear()
        DGV_GraphicLogging.Rows.Clear()
        DGV_BarGraph.Rows.Clear()
        For k = 1 To numofsensors
            DGV_InputReg.Rows.Add()
            DGV_InputReg.Rows(k - 1).Cells(0).Value = sendecription(k - 1)
            DGV_InputReg.Rows(k - 1).Cells(9).Value = sennumid(k)
            DGV_GraphicLogging.Rows.Add(sendecription(k - 1), True)
            DGV_BarGraph.Rows.Add(sendecription(k - 1), True)
        Next
        PB_Numsen.Minimum = 0
        PB_Numsen.Maximum = numofsensors
    End Sub

    ''' <summary>
    ''' Reads holding registers 0 to 104 of sensor sn with function 3 into HoldRegValues, and for
    ''' the sensor shown (sennumInput) into DGV_Hold's values, marked Received.
    ''' </summary>
    Public Sub ReceiveAll(ByVal sn As Integer)
        Dim reg As Integer
        SendMod(sennumid(sn), 3, 0, 105)
        If ReceiveCheck(3) <> 0 Then
            RTB_Error.Text = RTB_Error.Text & "No parameters from sensor " & sennumid(sn) & vbCrLf
            Exit Sub
        End If
        For reg = 0 To 104
            HoldRegValues(sn, reg) = byte2integer(modre(3 + reg * 2), modre(4 + reg * 2))
            If sn = sennumInput AndAlso reg < DGV_Hold.RowCount Then
                DGV_Hold.Rows(reg).Cells(3).Value = HoldRegValues(sn, reg)
                DGV_Hold.Rows(reg).Cells(3).Style.BackColor = Color.LightGreen
            End If
        Next
    End Sub

    Public Sub Input_ReceiveAll(ByVal sn As Integer)
        ReceiveAll(sn)
    End Sub

    ''' <summary>
    ''' Appends the time and each sensor's readings to the log file TB_FileName.csv in
    ''' TB_FileDataPath when CBX_Log is checked, and counts the lines in TB_LogCount.
    ''' </summary>
    Public Sub lognow()
        Dim j, k As Integer
        If CBX_Log.Checked = False Then Exit Sub
        Dim line As String = Convert.ToString(Now)
        For j = 0 To DGV_InputReg.RowCount - 1
            For k = 0 To 8
                line = line & "," & Convert.ToString(DGV_InputReg.Rows(j).Cells(k).Value)
            Next
        Next
        Try
            File.AppendAllText(Path.Combine(TB_FileDataPath.Text, TB_FileName.Text & ".csv"), line & vbCrLf)
            TB_LogCount.Text = CStr(Val(TB_LogCount.Text) + 1)
        Catch ex As Exception
            RTB_Error.Text = RTB_Error.Text & "Log: " & ex.Message & vbCrLf
        End Try
    End Sub

    ''' <summary>
    ''' Draws the probe run, prunner(0 to prunnercount), as a line over its range in PB_Probrunner.
    ''' </summary>
    Public Sub graphicgrid()
        Dim i As Integer
        Dim w As Integer = PB_Probrunner.Width
        Dim h As Integer = PB_Probrunner.Height
        Dim low As Integer = prunner.Take(prunnercount + 1).Min()
        Dim high As Integer = Math.Max(prunner.Take(prunnercount + 1).Max(), low + 1)
        Dim bmp As New Bitmap(w, h)
        Using g As Graphics = Graphics.FromImage(bmp)
            g.Clear(Color.White)
            For i = 1 To 9
                g.DrawLine(Pens.LightBlue, 0, i * h \ 10, w, i * h \ 10)
            Next
            Dim points(prunnercount) As PointF
            For i = 0 To prunnercount
                points(i) = New PointF(i * (w - 1) / Math.Max(prunnercount, 1), (h - 1) - (prunner(i) - low) * (h - 1) / (high - low))
            Next
            If prunnercount > 0 Then g.DrawLines(Pens.Red, points)
            g.DrawString(high & vbCrLf & vbCrLf & low, Font, Brushes.Black, 2, 2)
        End Using
        PB_Probrunner.Image = bmp
    End Sub

    ''' <summary>
    ''' One column per sensor ticked in DGV_BarGraph in CT_Bar, from its DGV_InputReg reading. For
    ''' sentype 5 the second series stacks the top reading on it.
    ''' </summary>
    Public Sub chartcolumn()
        Dim j As Integer
        CT_Bar.Series("Series1").Points.Clear()
        CT_Bar.Series("Series2").Points.Clear()
        For j = 0 To DGV_InputReg.RowCount - 1
            If j < DGV_BarGraph.RowCount AndAlso DGV_BarGraph.Rows(j).Cells(1).Value = True Then
                If sentype = 5 Then
                    CT_Bar.Series("Series1").Points.AddXY(DGV_InputReg.Rows(j).Cells(0).Value, DGV_InputReg.Rows(j).Cells(2).Value)
                    CT_Bar.Series("Series2").Points.AddXY(DGV_InputReg.Rows(j).Cells(0).Value, DGV_InputReg.Rows(j).Cells(1).Value)
                Else
                    CT_Bar.Series("Series1").Points.AddXY(DGV_InputReg.Rows(j).Cells(0).Value, DGV_InputReg.Rows(j).Cells(1).Value)
                End If
            End If
        Next
    End Sub

    ' AutoCal, AutoLevel, CheckSensi and SetSensi run only when AutoTest is 1 to 4, which nothing in this program sets.
    Public Sub AutoCal()
    End Sub

    Public Sub AutoLevel()
    End Sub

    Public Sub CheckSensi()
    End Sub

    Public Sub SetSensi()
    End Sub

    Private Sub B_CommConfigClose_Click(sender As Object, e As EventArgs) Handles B_CommConfigClose.Click
        P_Configuration.Visible = False
        P_InputRegisters.Visible = True
    End Sub

    ''' <summary>
    ''' START Communication: applies the communication settings and the sensor list, lays out one
    ''' row per sensor and turns continual reading on, from the next request.
    ''' </summary>
    Private Sub MI_STARTCommunication_Click(sender As Object, e As EventArgs) Handles MI_STARTCommunication.Click
        B_ChangeComm_Click(sender, e)
        savesennumid()
        NumRows()
        delay = 0
        CBX_SensorRead.Checked = True
    End Sub

    ''' <summary>
    ''' The sensor picked here (sensor 1 when none is) fills the detail grids and TB_CommGoodBad.
    ''' </summary>
    Private Sub CB_P_SenNumInput_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_P_SenNumInput.SelectedIndexChanged
        sennumInput = Math.Max(CB_P_SenNumInput.SelectedIndex, 0) + 1
    End Sub
End Class
