' Partial Windows Forms form class declaring the designer's component container and several
' private 16-bit unsigned and Boolean fields, without methods.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmConfiguration
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Dim fields in a class are Private and start at zero or False until something assigns them.
    ''' </summary>
    Dim OldParameterChanged As UInt16
    Dim SplitParamTimerRunning As Boolean
    Dim SkipSerOnLoad As Boolean

    Dim ConfigToODflowmeter As UInt16
    Dim ConfigToIDflowmeter As UInt16
    Dim ConfigToR454bDetector As UInt16

End Class
