Imports Microsoft.VisualBasic.FileIO

Partial Public Class frmJALNODEXMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens a saved workspace (.set) file, closes every open child window and reopens each window
    ''' named in the file. Each row is tab-separated: field 0 is the window key, field 1 is never
    ''' read, fields 2 and 3 are x and y, field 4 is the height and field 5 is the width.
    ''' </summary>
    Private Sub OpenFile(ByVal sender As Object, ByVal e As EventArgs) Handles OpenToolStripMenuItem.Click, OpenToolStripButton.Click
        ' The local variable has the same name as its type, so inside this method OpenFileDialog
        ' refers to this instance and not to the class. A new dialog is created on each click.
        Dim OpenFileDialog As New OpenFileDialog
        ' Starts the file name box on the .set pattern, and the filter limits the list to the same
        ' extension.
        OpenFileDialog.FileName = "*.set"
        ' The text before the bar is what the file type list shows, and the text after it is the
        ' pattern. With a single pair, the list has only one entry to choose from.
        OpenFileDialog.Filter = "Gen2Setup| *.set"
        ' Cancelling leaves every open window untouched, because children are closed only after a
        ' file is chosen.
        If OpenFileDialog.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            ' FileName now holds the full path of the chosen file. If that file cannot be opened,
            ' the TextFieldParser constructor below throws outside the Try. By then the child
            ' windows are already closed, and none is reopened.
            Dim FILE_NAME As String = OpenFileDialog.FileName

            ' MdiChildren returns an array, so closing forms inside the loop does not disturb the
            ' enumeration. Closing them first means each default form instance shown below is
            ' created again, not moved from where it was.
            For Each ChildForm As Form In Me.MdiChildren
                ' Close raises the child's FormClosing event first. If a handler there sets
                ' Cancel, that window stays open, and a later row naming it shows and moves that
                ' same instance.
                ChildForm.Close()
            Next

            ' Using closes the file even when a row throws something other than
            ' MalformedLineException.
            Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(FILE_NAME)
                ' Delimited mode makes the parser split lines on the delimiters set next. The
                ' parser's other defaults stay in force: a field wrapped in double quotes loses
                ' the quotes and may contain tabs. Leading and trailing spaces of each field are
                ' trimmed, so " frmAlarms " still matches its key.
                MyReader.TextFieldType = FieldType.Delimited
                ' Only tabs split fields, so commas or spaces inside a field stay part of that
                ' field.
                MyReader.SetDelimiters(vbTab)
                ' Holds the fields of the row just read. ReadFields returns a new array for each
                ' line, with one element per tab-separated field.
                Dim currentRow As String()
                ' Loop variable for the For Each below, declared once and reused for every row.
                Dim currentField As String
                ' Six slots, indices 0 to 5, one per field. The slots are not cleared between
                ' rows.
                Dim currentItem(5) As String

                ' The counter restarts at zero for each file opened, whatever it held before.
                ' After the loop it equals the number of rows that parsed without a
                ' MalformedLineException.
                m_ChildFormNumber = 0

                ' Loop through the fields in the file. 
                ' If any lines are corrupt, report an error and continue parsing. 
                Dim fieldIndex As Integer = 0
                ' The parser skips blank lines, so EndOfData turns true once only empty lines
                ' remain or none at all. An empty file runs no iteration and leaves the counter at
                ' 0.
                Do While Not MyReader.EndOfData
                    ' Only MalformedLineException is caught here. Any other exception thrown
                    ' inside the loop, such as from a conversion or from a form's Show, leaves the
                    ' method, and the rows after it are not read. Windows opened by earlier rows
                    ' stay open.
                    Try
                        ' A line that cannot be parsed raises MalformedLineException here, before
                        ' any window is touched for that row.
                        currentRow = MyReader.ReadFields()
                        ' Restart at slot 0 so that each row's fields are stored from the window
                        ' key onward.
                        fieldIndex = 0
                        ' Fields go into the slots in order. A row with fewer than six fields
                        ' leaves the higher slots as the previous row left them. For example,
                        ' after a row with key frmGraphEEV and fields 2 to 5 of 10, 20, 300 and
                        ' 400, a row holding only frmAlarms, a second field and 5 puts frmAlarms
                        ' at x 5 and y 20, with the y taken from the row before.
                        For Each currentField In currentRow
                            ' A row with more than six fields reaches index 6 on its seventh field
                            ' and throws IndexOutOfRangeException. The Catch below does not handle
                            ' that exception, so reading stops at that row.
                            currentItem(fieldIndex) = currentField
                            fieldIndex += 1
                        Next
                        ' Val reads the leading number, stops at the first non-numeric character
                        ' and gives 0 when there is no number. For example, "120px" becomes 120
                        ' and "abc" becomes 0. The Double result is rounded to Integer with round
                        ' half to even, so "10.5" gives 10 and "11.5" gives 12.
                        Dim xPosition As Integer = Val(currentItem(2))
                        ' This line and the one above convert Double to Integer implicitly, which
                        ' throws OverflowException when the number is outside the Integer range,
                        ' for example "3000000000". That exception is not caught below. Negative
                        ' values pass through, so "-20" places the window 20 pixels left of or
                        ' above the origin.
                        Dim yPosition As Integer = Val(currentItem(3))
                        ' Field 4 is the height and field 5 the width. Size takes the width first,
                        ' so the calls below pass (xsize, ysize).
                        Dim ysize As Integer = Val(currentItem(4))
                        ' With fields 4 and 5 holding 300 and 400, ysize is 300 and xsize is 400.
                        ' Size(xsize, ysize) then makes the window 400 wide and 300 tall.
                        Dim xsize As Integer = Val(currentItem(5))

                        ' Each key is compared as a whole string. A key that matches no branch
                        ' opens nothing, but the row is still counted below. If the same key
                        ' appears twice, the same form is shown again and the later row's position
                        ' and size win.
                        If currentItem(0) = "frmSeries_ComW" Then
                            ' The two series windows always go to (0, 0), ignoring the saved x and
                            ' y. Neither has its size restored.
                            frmSeries_ComW.Show()
                            ' Here and in every branch below, Location is set after Show. Windows
                            ' Forms applies the form's StartPosition on the first show, which
                            ' replaces a location set earlier unless StartPosition is Manual.
                            frmSeries_ComW.Location = New System.Drawing.Point(0, 0)
                        ElseIf currentItem(0) = "frmSeries_Residential" Then
                            ' Like the first branch, this puts the residential series window at
                            ' the origin. Fields 2 to 5 of this row are converted but not used.
                            frmSeries_Residential.Show()
                            frmSeries_Residential.Location = New System.Drawing.Point(0, 0)
                        ElseIf currentItem(0) = "frmViewHP_ComW" Then
                            ' Naming a form class directly uses its Visual Basic default instance,
                            ' which is created on first use. Each branch therefore works on one
                            ' shared window per form class, not a new window per row.
                            frmViewHP_ComW.Show()
                            ' The position comes straight from fields 2 and 3 with no range check,
                            ' so a saved position far outside the visible area is applied as it
                            ' stands.
                            frmViewHP_ComW.Location = New System.Drawing.Point(xPosition, yPosition)
                        ElseIf currentItem(0) = "frmViewHP_ATWC" Then
                            ' Each key must match letter for letter. Under Visual Basic's default
                            ' binary string comparison, a key such as "frmviewhp_atwc" in a
                            ' different case opens nothing.
                            frmViewHP_ATWC.Show()
                            frmViewHP_ATWC.Location = New System.Drawing.Point(xPosition, yPosition)
                        ElseIf currentItem(0) = "frmEEVParameters" Then
                            ' Only the branches that set Size restore the saved dimensions. The
                            ' other windows keep the size they open with.
                            frmEEVParameters.Show()
                            frmEEVParameters.Location = New System.Drawing.Point(xPosition, yPosition)
                            ' Size is set after Location. Changing Size keeps the top-left corner
                            ' where it is, so the position set on the line above stays.
                            frmEEVParameters.Size = New System.Drawing.Size(xsize, ysize)
                        ElseIf currentItem(0) = "frmEEV2" Then
                            ' The key here is "frmEEV2", but the window shown is frmEEV_Test. A
                            ' workspace file must use that key to reopen this window, and a row
                            ' keyed "frmEEV_Test" matches no branch.
                            frmEEV_Test.Show()
                            frmEEV_Test.Location = New System.Drawing.Point(xPosition, yPosition)
                            frmEEV_Test.Size = New System.Drawing.Size(xsize, ysize)
                        ElseIf currentItem(0) = "frmAlarms" Then
                            frmAlarms.Show()
                            frmAlarms.Location = New System.Drawing.Point(xPosition, yPosition)
                        ElseIf currentItem(0) = "frmSetStage2" Then
                            frmSetStage2.Show()
                            frmSetStage2.Location = New System.Drawing.Point(xPosition, yPosition)
                        ElseIf currentItem(0) = "frmSetAirAUX" Then
                            frmSetAirAUX.Show()
                            frmSetAirAUX.Location = New System.Drawing.Point(xPosition, yPosition)
                        ElseIf currentItem(0) = "frmIndoorFan" Then
                            frmIndoorFan.Show()
                            frmIndoorFan.Location = New System.Drawing.Point(xPosition, yPosition)
                        ElseIf currentItem(0) = "frmJumpers" Then
                            frmJumpers.Show()
                            frmJumpers.Location = New System.Drawing.Point(xPosition, yPosition)
                        ElseIf currentItem(0) = "frmDigitalInputs" Then
                            frmDigitalInputs.Show()
                            frmDigitalInputs.Location = New System.Drawing.Point(xPosition, yPosition)
                        ElseIf currentItem(0) = "frmDigitalOutputs" Then
                            frmDigitalOutputs.Show()
                            frmDigitalOutputs.Location = New System.Drawing.Point(xPosition, yPosition)
                        ElseIf currentItem(0) = "frmGraphVaporLines" Then
                            frmGraphVaporLines.Show()
                            frmGraphVaporLines.Location = New System.Drawing.Point(xPosition, yPosition)
                            ' For a row with key frmGraphVaporLines and fields 2 to 5 of 15, 40,
                            ' 250 and 600, the graph window goes to (15, 40) and becomes 600 wide
                            ' and 250 tall.
                            frmGraphVaporLines.Size = New System.Drawing.Size(xsize, ysize)
                        ElseIf currentItem(0) = "frmGraphEEV" Then
                            frmGraphEEV.Show()
                            frmGraphEEV.Location = New System.Drawing.Point(xPosition, yPosition)
                            frmGraphEEV.Size = New System.Drawing.Size(xsize, ysize)
                        ElseIf currentItem(0) = "frmGraphEEV2" Then
                            frmGraphEEV2.Show()
                            ' "frmGraphEEV2" is a separate key from "frmEEV2" above. Each
                            ' comparison is on the whole string, so neither row can reach the
                            ' other's window.
                            frmGraphEEV2.Location = New System.Drawing.Point(xPosition, yPosition)
                            frmGraphEEV2.Size = New System.Drawing.Size(xsize, ysize)
                        ElseIf currentItem(0) = "frmGraphESX1" Then
                            frmGraphESX1.Show()
                            frmGraphESX1.Location = New System.Drawing.Point(xPosition, yPosition)
                            frmGraphESX1.Size = New System.Drawing.Size(xsize, ysize)
                        ElseIf currentItem(0) = "frmGraphESX2" Then
                            frmGraphESX2.Show()
                            frmGraphESX2.Location = New System.Drawing.Point(xPosition, yPosition)
                            frmGraphESX2.Size = New System.Drawing.Size(xsize, ysize)
                        ElseIf currentItem(0) = "frmGraphESX3" Then
                            frmGraphESX3.Show()
                            frmGraphESX3.Location = New System.Drawing.Point(xPosition, yPosition)
                            frmGraphESX3.Size = New System.Drawing.Size(xsize, ysize)
                        ElseIf currentItem(0) = "frmGraphESX4" Then
                            frmGraphESX4.Show()
                            frmGraphESX4.Location = New System.Drawing.Point(xPosition, yPosition)
                            frmGraphESX4.Size = New System.Drawing.Size(xsize, ysize)
                        ElseIf currentItem(0) = "frmGraphAI_0" Then
                            frmGraphAI_0.Show()
                            frmGraphAI_0.Location = New System.Drawing.Point(xPosition, yPosition)
                            frmGraphAI_0.Size = New System.Drawing.Size(xsize, ysize)
                        ElseIf currentItem(0) = "frmGraphAI_1" Then
                            frmGraphAI_1.Show()
                            frmGraphAI_1.Location = New System.Drawing.Point(xPosition, yPosition)
                            frmGraphAI_1.Size = New System.Drawing.Size(xsize, ysize)
                        ElseIf currentItem(0) = "frmGraphAI_2" Then
                            frmGraphAI_2.Show()
                            frmGraphAI_2.Location = New System.Drawing.Point(xPosition, yPosition)
                            frmGraphAI_2.Size = New System.Drawing.Size(xsize, ysize)
                        ElseIf currentItem(0) = "frmGraphAI_3" Then
                            frmGraphAI_3.Show()
                            frmGraphAI_3.Location = New System.Drawing.Point(xPosition, yPosition)
                            frmGraphAI_3.Size = New System.Drawing.Size(xsize, ysize)
                        ElseIf currentItem(0) = "frmGraphAI_4" Then
                            frmGraphAI_4.Show()
                            frmGraphAI_4.Location = New System.Drawing.Point(xPosition, yPosition)
                            frmGraphAI_4.Size = New System.Drawing.Size(xsize, ysize)
                        ElseIf currentItem(0) = "frmGraphAI_5" Then
                            frmGraphAI_5.Show()
                            frmGraphAI_5.Location = New System.Drawing.Point(xPosition, yPosition)
                            frmGraphAI_5.Size = New System.Drawing.Size(xsize, ysize)
                        ElseIf currentItem(0) = "frmGraphPWM_IN" Then
                            frmGraphPWM_IN.Show()
                            frmGraphPWM_IN.Location = New System.Drawing.Point(xPosition, yPosition)
                            frmGraphPWM_IN.Size = New System.Drawing.Size(xsize, ysize)
                        ElseIf currentItem(0) = "frmGraphPWM1" Then
                            frmGraphPWM1.Show()
                            frmGraphPWM1.Location = New System.Drawing.Point(xPosition, yPosition)
                            frmGraphPWM1.Size = New System.Drawing.Size(xsize, ysize)
                        ElseIf currentItem(0) = "frmGraphPWM2" Then
                            frmGraphPWM2.Show()
                            frmGraphPWM2.Location = New System.Drawing.Point(xPosition, yPosition)
                            frmGraphPWM2.Size = New System.Drawing.Size(xsize, ysize)
                        ElseIf currentItem(0) = "frmGraphPWM3" Then
                            frmGraphPWM3.Show()
                            frmGraphPWM3.Location = New System.Drawing.Point(xPosition, yPosition)
                            frmGraphPWM3.Size = New System.Drawing.Size(xsize, ysize)
                        ElseIf currentItem(0) = "frmGraphPWM4" Then
                            frmGraphPWM4.Show()
                            frmGraphPWM4.Location = New System.Drawing.Point(xPosition, yPosition)
                            frmGraphPWM4.Size = New System.Drawing.Size(xsize, ysize)
                        ElseIf currentItem(0) = "frmGraphRefrigerationStage1" Then
                            frmGraphRefrigerationStage1.Show()
                            frmGraphRefrigerationStage1.Location = New System.Drawing.Point(xPosition, yPosition)
                            frmGraphRefrigerationStage1.Size = New System.Drawing.Size(xsize, ysize)
                        ElseIf currentItem(0) = "frmGraphRefrigerationStage2" Then
                            frmGraphRefrigerationStage2.Show()
                            frmGraphRefrigerationStage2.Location = New System.Drawing.Point(xPosition, yPosition)
                            frmGraphRefrigerationStage2.Size = New System.Drawing.Size(xsize, ysize)
                        ElseIf currentItem(0) = "frmGraphIndoorFan" Then
                            frmGraphIndoorFan.Show()
                            frmGraphIndoorFan.Location = New System.Drawing.Point(xPosition, yPosition)
                            frmGraphIndoorFan.Size = New System.Drawing.Size(xsize, ysize)
                        ElseIf currentItem(0) = "frmGraphOutdoorFan" Then
                            frmGraphOutdoorFan.Show()
                            frmGraphOutdoorFan.Location = New System.Drawing.Point(xPosition, yPosition)
                            frmGraphOutdoorFan.Size = New System.Drawing.Size(xsize, ysize)
                        ElseIf currentItem(0) = "frmGraphOutdoorTemp" Then
                            frmGraphOutdoorTemp.Show()
                            frmGraphOutdoorTemp.Location = New System.Drawing.Point(xPosition, yPosition)
                            frmGraphOutdoorTemp.Size = New System.Drawing.Size(xsize, ysize)
                        ElseIf currentItem(0) = "frmGraphDischargeVsHotTank" Then
                            frmGraphDischargeVsHotTank.Show()
                            frmGraphDischargeVsHotTank.Location = New System.Drawing.Point(xPosition, yPosition)
                            frmGraphDischargeVsHotTank.Size = New System.Drawing.Size(xsize, ysize)
                        ElseIf currentItem(0) = "frmGraphPoolRoomTemperatureHumidity" Then
                            frmGraphPoolRoomTemperatureHumidity.Show()
                            frmGraphPoolRoomTemperatureHumidity.Location = New System.Drawing.Point(xPosition, yPosition)
                            frmGraphPoolRoomTemperatureHumidity.Size = New System.Drawing.Size(xsize, ysize)
                        ElseIf currentItem(0) = "frmGraphInputPower" Then
                            frmGraphInputPower.Show()
                            frmGraphInputPower.Location = New System.Drawing.Point(xPosition, yPosition)
                            frmGraphInputPower.Size = New System.Drawing.Size(xsize, ysize)
                        ElseIf currentItem(0) = "frmGraphBACnetTimeout" Then
                            frmGraphBACnetTimeout.Show()
                            frmGraphBACnetTimeout.Location = New System.Drawing.Point(xPosition, yPosition)
                            frmGraphBACnetTimeout.Size = New System.Drawing.Size(xsize, ysize)
                        ElseIf currentItem(0) = "frmGraphWaterLinesID" Then
                            frmGraphWaterLinesID.Show()
                            frmGraphWaterLinesID.Location = New System.Drawing.Point(xPosition, yPosition)
                            frmGraphWaterLinesID.Size = New System.Drawing.Size(xsize, ysize)
                        ElseIf currentItem(0) = "frmGraphWaterLinesOD" Then
                            frmGraphWaterLinesOD.Show()
                            frmGraphWaterLinesOD.Location = New System.Drawing.Point(xPosition, yPosition)
                            frmGraphWaterLinesOD.Size = New System.Drawing.Size(xsize, ysize)
                        ElseIf currentItem(0) = "frmGraphLeakDetector" Then
                            frmGraphLeakDetector.Show()
                            frmGraphLeakDetector.Location = New System.Drawing.Point(xPosition, yPosition)
                            frmGraphLeakDetector.Size = New System.Drawing.Size(xsize, ysize)
                        ElseIf currentItem(0) = "frmGraphHTS_CTS" Then
                            frmGraphHTS_CTS.Show()
                            frmGraphHTS_CTS.Location = New System.Drawing.Point(xPosition, yPosition)
                            frmGraphHTS_CTS.Size = New System.Drawing.Size(xsize, ysize)
                        ElseIf currentItem(0) = "frmGraphControlSignals" Then
                            frmGraphControlSignals.Show()
                            frmGraphControlSignals.Location = New System.Drawing.Point(xPosition, yPosition)
                            frmGraphControlSignals.Size = New System.Drawing.Size(xsize, ysize)
                        ElseIf currentItem(0) = "frmGraphOutputSignals" Then
                            frmGraphOutputSignals.Show()
                            frmGraphOutputSignals.Location = New System.Drawing.Point(xPosition, yPosition)
                            frmGraphOutputSignals.Size = New System.Drawing.Size(xsize, ysize)
                        ElseIf currentItem(0) = "frmGraphDigitalInputs" Then
                            frmGraphDigitalInputs.Show()
                            frmGraphDigitalInputs.Location = New System.Drawing.Point(xPosition, yPosition)
                            frmGraphDigitalInputs.Size = New System.Drawing.Size(xsize, ysize)
                        ElseIf currentItem(0) = "frmGraphOperationMode" Then
                            frmGraphOperationMode.Show()
                            frmGraphOperationMode.Location = New System.Drawing.Point(xPosition, yPosition)
                            frmGraphOperationMode.Size = New System.Drawing.Size(xsize, ysize)
                        ElseIf currentItem(0) = "frmAnalogInputs" Then
                            frmAnalogInputs.Show()
                            frmAnalogInputs.Location = New System.Drawing.Point(xPosition, yPosition)
                        ElseIf currentItem(0) = "frmPWMChannels" Then
                            frmPWMChannels.Show()
                            frmPWMChannels.Location = New System.Drawing.Point(xPosition, yPosition)
                        ElseIf currentItem(0) = "frmConfiguration" Then
                            frmConfiguration.Show()
                            frmConfiguration.Location = New System.Drawing.Point(xPosition, yPosition)
                        ElseIf currentItem(0) = "frmCalibration" Then
                            frmCalibration.Show()
                            frmCalibration.Location = New System.Drawing.Point(xPosition, yPosition)
                        ElseIf currentItem(0) = "frmParameters" Then
                            ' This window and the three branches after it restore both position
                            ' and size. Of the branches from frmModbusGeneric onward, only
                            ' frmDefrostHistory restores its size; the rest restore position only.
                            frmParameters.Show()
                            frmParameters.Location = New System.Drawing.Point(xPosition, yPosition)
                            frmParameters.Size = New System.Drawing.Size(xsize, ysize)
                        ElseIf currentItem(0) = "frmObjects" Then
                            frmObjects.Show()
                            frmObjects.Location = New System.Drawing.Point(xPosition, yPosition)
                            frmObjects.Size = New System.Drawing.Size(xsize, ysize)
                        ElseIf currentItem(0) = "frmSystemTimers" Then
                            frmSystemTimers.Show()
                            frmSystemTimers.Location = New System.Drawing.Point(xPosition, yPosition)
                            frmSystemTimers.Size = New System.Drawing.Size(xsize, ysize)
                        ElseIf currentItem(0) = "frmDatalog" Then
                            frmDatalog.Show()
                            frmDatalog.Location = New System.Drawing.Point(xPosition, yPosition)
                            frmDatalog.Size = New System.Drawing.Size(xsize, ysize)
                        ElseIf currentItem(0) = "frmModbusGeneric" Then
                            frmModbusGeneric.Show()
                            frmModbusGeneric.Location = New System.Drawing.Point(xPosition, yPosition)
                        ElseIf currentItem(0) = "frmModbusWattnode" Then
                            frmModbusWattnode.Show()
                            frmModbusWattnode.Location = New System.Drawing.Point(xPosition, yPosition)
                        ElseIf currentItem(0) = "frmStageStats" Then
                            frmStageStats.Show()
                            frmStageStats.Location = New System.Drawing.Point(xPosition, yPosition)
                        ElseIf currentItem(0) = "frmWater_Lines" Then
                            frmWater_Lines.Show()
                            frmWater_Lines.Location = New System.Drawing.Point(xPosition, yPosition)
                        ElseIf currentItem(0) = "frmDefrostHistory" Then
                            frmDefrostHistory.Show()
                            frmDefrostHistory.Location = New System.Drawing.Point(xPosition, yPosition)
                            frmDefrostHistory.Size = New System.Drawing.Size(xsize, ysize)
                        ElseIf currentItem(0) = "frmSetpointControl" Then
                            frmSetpointControl.Show()
                            frmSetpointControl.Location = New System.Drawing.Point(xPosition, yPosition)
                        ElseIf currentItem(0) = "frmPoolRoomControl" Then
                            frmPoolRoomControl.Show()
                            frmPoolRoomControl.Location = New System.Drawing.Point(xPosition, yPosition)
                        ElseIf currentItem(0) = "frmPerformance" Then
                            ' This branch is checked last. Every key in the chain is distinct, so
                            ' the order of the branches does not change which window a row opens.
                            frmPerformance.Show()
                            frmPerformance.Location = New System.Drawing.Point(xPosition, yPosition)
                        End If

                        ' This counts every row that parsed, whether or not its key matched a
                        ' window.
                        m_ChildFormNumber += 1
                    Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                        ' The exception's Message follows "Line " in the text shown. The message
                        ' box is modal, so loading pauses until it is dismissed. The parser has
                        ' already moved past the malformed line, so the loop goes on with the next
                        ' one. The skipped row never reaches the increment above, so
                        ' m_ChildFormNumber leaves it out.
                        MsgBox("Line " & ex.Message & "is not valid and will be skipped.")
                    End Try
                Loop
            End Using
        End If
    End Sub
End Class
