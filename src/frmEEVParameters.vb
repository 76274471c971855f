Partial Public Class frmEEVParameters
    Inherits System.Windows.Forms.Form

    Friend WithEvents ESX4TimingGroup As GroupBox
    Friend WithEvents ESX4_D As NumericUpDown
    Friend WithEvents ESX4_P As NumericUpDown
    Friend WithEvents Label194 As Label
    Friend WithEvents Label195 As Label
    Friend WithEvents ESX4_I As NumericUpDown
    Friend WithEvents Label196 As Label
    Friend WithEvents Label197 As Label
    Friend WithEvents Label198 As Label
    Friend WithEvents Label199 As Label
    Friend WithEvents ESX4MovementGroup As GroupBox
    Friend WithEvents ESX4_Pexp_pos As NumericUpDown
    Friend WithEvents ESX4_D_pos As NumericUpDown
    Friend WithEvents Label200 As Label
    Friend WithEvents Label201 As Label
    Friend WithEvents Label202 As Label
    Friend WithEvents Label203 As Label
    Friend WithEvents ESX4_P_pos As NumericUpDown
    Friend WithEvents Label204 As Label
    Friend WithEvents Label205 As Label
    Friend WithEvents Label206 As Label
    Friend WithEvents ESX4_P_neg As NumericUpDown
    Friend WithEvents Label207 As Label
    Friend WithEvents Label208 As Label
    Friend WithEvents Label209 As Label
    Friend WithEvents ESX4_Pexp_neg As NumericUpDown
    Friend WithEvents Label210 As Label
    Friend WithEvents Label211 As Label
    Friend WithEvents ESX4_D_neg As NumericUpDown
    Friend WithEvents chkShowHide As CheckBox
    Friend WithEvents HP_ID As TextBox

    ''' <summary>
    ''' Set at load to ParameterChanged plus 2, so it starts out unequal to the current value.
    ''' </summary>
    Private OldParameterChanged As UShort
    Private MeOldText As String

    Private Sub EEV1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' frmJALNODEXMain must be an MDI container, or setting MdiParent throws ArgumentException.
        Me.MdiParent = frmJALNODEXMain
        ' CUShort throws OverflowException if the sum falls outside 0 to 65535.
        OldParameterChanged = CUShort(ParameterChanged + 2)
        MeOldText = Me.Text

        ' Checked before UpdateForm, so the refresh runs with the box already ticked.
        chkShowHide.Checked = True

        UpdateForm()
    End Sub

End Class
