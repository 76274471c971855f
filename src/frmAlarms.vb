' Declares the fields of a Windows Forms alarm window: Friend WithEvents labels, picture boxes and
' one group box for per-item counts, maximum counts, timers, cutouts and fault indicators, plus
' three state fields. Each control field is declared WithEvents, so any Handles clause that names
' it stays attached when the field is assigned a new control. The DesignerGenerated attribute
' marks the class as maintained by the Windows Form Designer.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmAlarms
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes these controls reachable from any code in the same assembly, not only from this
    ''' form.
    ''' </summary>
    Friend WithEvents IDFLOMaxCount As Label
    Friend WithEvents ODFLOMaxCount As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents PM2_Count As Label
    Friend WithEvents PMMaxCount_2 As Label
    Friend WithEvents C2StatusCount As Label
    Friend WithEvents CSMaxCount_2 As Label
    Friend WithEvents CM2_Count As Label
    Friend WithEvents CMMaxCount_2 As Label
    Friend WithEvents HPS2_Count As Label
    Friend WithEvents HPSMaxCount_2_1 As Label
    Friend WithEvents LPS2_Count As Label
    Friend WithEvents LPSMaxCount_2_1 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents HPS1Cutout As Label
    Friend WithEvents LPS1Cutout As Label
    Friend WithEvents SC_Timer1 As Label
    Friend WithEvents SC_Timer2 As Label
    Friend WithEvents HPS2Cutout As Label
    Friend WithEvents LPS2Cutout As Label
    Friend WithEvents CM1_Count_Timer As Label
    Friend WithEvents CS1_Count_Timer As Label
    Friend WithEvents HP1_Count_Timer As Label
    Friend WithEvents PM1_Count_Timer As Label
    Friend WithEvents LP1_Count_Timer As Label
    Friend WithEvents CM2_Count_Timer As Label
    Friend WithEvents CS2_Count_Timer As Label
    Friend WithEvents HP2_Count_Timer As Label
    Friend WithEvents PM2_Count_Timer As Label
    Friend WithEvents LP2_Count_Timer As Label
    Friend WithEvents ODFLO_Count_Timer As Label
    Friend WithEvents IDFLO_Count_Timer As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents R454bDetectorLabel As Label
    Friend WithEvents R454bDetector_FaultLED As PictureBox
    Friend WithEvents IDflowmeterLabel As Label
    Friend WithEvents IDflowmeter_FaultLED As PictureBox
    Friend WithEvents ODflowmeterLabel As Label
    Friend WithEvents ODflowmeter_FaultLED As PictureBox
    Friend WithEvents P2057DisplayLabel As Label
    Friend WithEvents P2057Display_FaultLED As PictureBox
    Friend WithEvents LeakLabel As Label
    Friend WithEvents LedLeakAlarm As PictureBox
    Friend WithEvents LeakCount As Label
    Friend WithEvents LeakGroupBox As GroupBox
    Friend WithEvents LedLeakDisable As PictureBox
    Friend WithEvents IndoorFanFaultLED As PictureBox
    Friend WithEvents IndoorFanLabel As Label

    ''' <summary>
    ''' As a UShort this starts at 0 and holds only 0 to 65535, so storing a negative or larger
    ''' Integer here raises an OverflowException under default checked conversion.
    ''' </summary>
    Private OldParameterChanged As UShort
    Private Defrosting As Boolean
    ''' <summary>
    ''' Public, unlike the other state fields, so code outside the assembly can read and set it, and
    ''' it can never go below 0.
    ''' </summary>
    Public row_num As UShort
End Class
