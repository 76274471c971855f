''' <summary>
''' The option bits of parameters 6 (JUMPERS) and 7 (JUMPERS2), one CheckBox per bit. Clicking a
''' box sets or clears its bit, writes the whole word and reads the parameters back.
''' </summary>
Public Class frmJumpers
    Dim OldParameterChanged As UShort
    ' The 32 boxes; Tag holds parameter * 16 + bit.
    Dim BitBoxes As New List(Of CheckBox)

    ' Known bit meanings; other bits are shown by number only.
    Dim Names6() As String = {"", "", "", "", "DO test", "DO both circuits test", "", "", "",
        "Metric units", "", "", "Two stage", "", "", ""}
    Dim Names7() As String = {"", "", "Send service parameters", "", "Reset stage 1 alarms",
        "Reset stage 2 alarms", "Main comms enabled", "", "Stage 1 enabled", "Stage 2 enabled", "", "", "",
        "", "", "Send both circuits parameters"}

    Private Sub frmJumpers_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        For bit As Integer = 0 To 15
            AddBitBox(Jumpers1Group, 6, bit, Names6(bit))
            AddBitBox(Jumpers2Group, 7, bit, Names7(bit))
        Next
        ' The offset keeps the first UpdateForm from seeing a match.
        OldParameterChanged = ParameterChanged + 2
        UpdateForm()
    End Sub

    Private Sub AddBitBox(group As GroupBox, parameter As Integer, bit As Integer, name As String)
        Dim box As New CheckBox()
        box.AutoSize = True
        box.Location = New Point(10, 18 + 22 * bit)
        box.Text = "Bit " & bit & "  " & name
        box.Tag = parameter * 16 + bit
        AddHandler box.Click, AddressOf BitBox_Click
        group.Controls.Add(box)
        BitBoxes.Add(box)
    End Sub

    ''' <summary>
    ''' Rebuilt only when ParameterChanged has moved (a new RP or WP reply).
    ''' </summary>
    Public Sub UpdateForm()
        If OldParameterChanged = ParameterChanged Then Exit Sub
        OldParameterChanged = ParameterChanged
        For Each box As CheckBox In BitBoxes
            box.Checked = CheckBitParameter(box.Tag \ 16, box.Tag Mod 16)
        Next
        Jumpers1Group.Text = "JUMPERS (Parameter 6) = " & eepromparameters(6)
        Jumpers2Group.Text = "JUMPERS2 (Parameter 7) = " & eepromparameters(7)
    End Sub

    ' Click comes only from the user (setting Checked in UpdateForm does not raise it), after the
    ' box has toggled.
    Private Sub BitBox_Click(sender As Object, e As EventArgs)
        Dim box As CheckBox = sender
        Dim parameter As Integer = box.Tag \ 16
        Dim bit As Integer = box.Tag Mod 16
        Dim newvalue As UShort
        If box.Checked Then
            newvalue = SetBitParameter(parameter, bit)
        Else
            newvalue = ClearBitParameter(parameter, bit)
        End If
        ChangeParameterValue(parameter, newvalue)
        SendReadParameters()
    End Sub
End Class
