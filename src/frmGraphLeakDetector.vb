''' <summary>
''' Charts two live readings in a child window of frmJALNODEXMain: the LFL value from obj(95) and
''' the cabinet temperature from obj(96). Each UpdateForm call copies both readings into labels and
''' turns the value and chart area yellow when IsAlarm(95) is set. It then adds one point to each
''' checked series by parsing those label texts back into numbers. Points build up until ClearButton
''' empties both series.
''' </summary>
Public Class frmGraphLeakDetector

    Dim OldParameterChanged As UInt16

    Private Sub frmGraphLeakDetector_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        ' Offset by 2 so the first UpdateForm comparison sees the parameter counter as changed.
        OldParameterChanged = ParameterChanged + 2
        StartedTimeDateStamp.Text = "Started: " & FormatDateTime(Now, DateFormat.GeneralDate)
        UpdateForm()
    End Sub

    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text

        ' The bit test picks Celsius; obj(96) holds hundredths of a degree, so 2500 shows 25.0 °C
        ' here, or 25*9/5+32 = 77.0 °F in the other branch.
        If (CheckBitParameter(6, 9)) Then
            LFLvalue.Text = obj(95).IntValue
            CabinetTemp.Text = (FormatNumber(obj(96).IntValue / 100, 1, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault))
            UnitsLabel.Text = "°C"
        Else
            LFLvalue.Text = obj(95).IntValue
            CabinetTemp.Text = (FormatNumber((((obj(96).IntValue / 100) * 9 / 5) + 32), 1, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault))
            UnitsLabel.Text = "°F"
        End If

        If (IsAlarm(95)) Then
            LFLvalue.BackColor = Color.Yellow
            LeakDetectorChart.ChartAreas("ChartArea1").BackColor = Color.Yellow
        Else
            LFLvalue.BackColor = Color.White
            LeakDetectorChart.ChartAreas("ChartArea1").BackColor = Color.White
        End If


        If (LFLchkbox.Checked) Then
            LeakDetectorChart.Series("LFL %").Enabled = True
            If (IsNumeric(LFLvalue.Text)) Then
                LeakDetectorChart.Series("LFL %").Points.AddY(Val(LFLvalue.Text))
            End If
        Else
            LeakDetectorChart.Series("LFL %").Enabled = False
        End If
        If (CabinetTempchkbox.Checked) Then
            LeakDetectorChart.Series("Cabinet Temp").Enabled = True
            If (IsNumeric(CabinetTemp.Text)) Then
                ' The CabinetTemp text may carry locale digit grouping from FormatNumber, which
                ' CDbl reads under the same culture.
                LeakDetectorChart.Series("Cabinet Temp").Points.AddY(CDbl(CabinetTemp.Text))
            End If
        Else
            LeakDetectorChart.Series("Cabinet Temp").Enabled = False
        End If

        If (OldParameterChanged = ParameterChanged) Then Exit Sub
        OldParameterChanged = ParameterChanged
    End Sub

    Sub ClearButton_Click(sender As Object, e As EventArgs) Handles ClearButton.Click
        ' Removes points from the front until the series is empty; whether each series is enabled
        ' is left unchanged.
        While LeakDetectorChart.Series("LFL %").Points.Count <> 0
            LeakDetectorChart.Series("LFL %").Points.RemoveAt(0)
        End While

        While LeakDetectorChart.Series("Cabinet Temp").Points.Count <> 0
            LeakDetectorChart.Series("Cabinet Temp").Points.RemoveAt(0)
        End While
    End Sub

    Private Sub frmGraphLeakDetector_Resize(sender As Object, e As EventArgs) Handles Me.Resize

        ' The chart fills the form's full width and its height minus 55 pixels.
        LeakDetectorChart.Height = Me.Height - 55
        LeakDetectorChart.Width = Me.Width - 0

    End Sub

    Private Sub Me_Click(sender As Object, e As EventArgs) Handles Me.Click, LeakDetectorChart.Click
        Me.BringToFront()
    End Sub

    Private Sub Me_DoubleClick(sender As Object, e As EventArgs) Handles Me.DoubleClick, LeakDetectorChart.DoubleClick
        ' A double-click sends the form behind the other child windows, and a single click brings
        ' it forward again.
        Me.SendToBack()
    End Sub
End Class
