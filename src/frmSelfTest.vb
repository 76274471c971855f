''' <summary>
''' The board's own tests: one row per fault bit of obj(89), "OK" or "FAULT".
''' </summary>
Public Class frmSelfTest

    ' Bit positions of obj(89) and their names, in the order the rows are shown.
    Dim TestBits() As Integer = {0, 1, 2, 3, 4, 5, 6, 7, 8, 12, 13}
    Dim TestNames() As String = {"Digital Inputs", "Digital Outputs", "PWM Outputs", "Analog Inputs",
        "Real Time Clock", "Flash Memory", "Menu Buttons", "LCD Display", "Indoor Fan Motor",
        "MODBUS Communication", "BACnet Communication"}

    Private Sub SelfTest_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        Dim i As Integer
        For i = 0 To TestNames.Length - 1
            TestList.Items.Add(TestNames(i)).SubItems.Add("")
        Next
        UpdateForm()
    End Sub

    ''' <summary>
    ''' Rewrites every result from obj(89) on each call.
    ''' </summary>
    Public Sub UpdateForm()
        Dim i As Integer
        ' Rows are added in Load; before that there is nothing to show.
        If TestList.Items.Count < TestBits.Length Then Exit Sub
        For i = 0 To TestBits.Length - 1
            If CheckBit(obj(89).IntValue, TestBits(i)) Then
                TestList.Items(i).SubItems(1).Text = "FAULT"
                TestList.Items(i).ForeColor = Color.Red
            Else
                TestList.Items(i).SubItems(1).Text = "OK"
                TestList.Items(i).ForeColor = Color.Green
            End If
        Next
    End Sub

End Class
