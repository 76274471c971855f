' Declares one half of the main form: the menu items, labels, group box, timer, save dialog and
' picture box named for a leak detector and a Dasylab export, plus the form's state fields. The
' control fields are WithEvents, so handlers written with Handles clauses bind to whichever
' instance each field holds. Fields declared with Dim stay inside the form, while the Public
' Boolean flags for alarms, limits and faults can be read and set by any code holding a reference
' to this form. Every field starts at its type default (False, 0 or Nothing) until code assigns
' it.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmJALNODEXMain

    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these are WithEvents, assigning a new control to one of them moves its Handles-bound
    ''' handlers to that new instance, and setting it to Nothing detaches them. Friend access lets
    ''' any code in the same assembly reach the control.
    ''' </summary>
    Friend WithEvents PerformanceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MODBUSConfigurationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LeakDetectorLFL As System.Windows.Forms.Label
    Friend WithEvents LeakDetectordegC As System.Windows.Forms.Label
    Friend WithEvents LeakDetectorGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LeakDetectorGraphToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator22 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExportToDasylabToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' This is a UI-thread timer like the others. Any write it makes through DasylabWriter is
    ''' never interleaved with another Tick handler, but it can still overlap with SerialPort1
    ''' events.
    ''' </summary>
    Friend WithEvents ToDasylabTimer As System.Windows.Forms.Timer
    Friend WithEvents ToDasylabSaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ToDasylabLED As System.Windows.Forms.PictureBox
    Friend WithEvents ToDasylabLabel As System.Windows.Forms.Label

    ''' <summary>
    ''' Dim at class level declares Private fields, so this state is visible only inside the form,
    ''' unlike the Public fields further down.
    ''' </summary>
    Dim param() As String
    Dim sizeofparam As UInt16

    ''' <summary>
    ''' proplist is Nothing until an array is assigned, so indexing it earlier throws. The UInt16
    ''' counters below it cover 0 to 65535, and under VB's default overflow checking, taking one
    ''' below 0 or past 65535 throws OverflowException instead of wrapping.
    ''' </summary>
    Dim proplist() As Module2.BACNET_PROPERTY_ID
    Dim lastitem As UInt16
    Dim listindex As UInt16
    Dim propindex As UInt16
    Dim packet_index As UInt16
    Dim StartPolling As Boolean
    Dim testpoint As Single
    Dim testcnt As UInt16

    ''' <summary>
    ''' Public Boolean fields like this one start as False and can be changed by other forms or
    ''' modules as well as by this form.
    ''' </summary>
    Public RefreshGraphs As Boolean

    Public Manual_Override As Boolean

    Dim WasBACNet As Boolean

    Dim OldParameterChanged As UInt16

    Public originalme_text As String

    Dim DatalogRateInit As Boolean

    Dim LCDChangeDone As Boolean

    Public xfirm As UInt16

    Public xfirms As String

    Dim xfirmr As String


    Dim PCAPP_Ready As String

    Public AlarmFormDisplayed As Boolean

    ''' <summary>
    ''' Each condition has its own Boolean, all starting False, so setting one flag leaves the
    ''' others unchanged.
    ''' </summary>
    Public AlarmRecordedLPS1 As Boolean
    Public AlarmRecordedLPS2 As Boolean
    Public AlarmRecordedHPS1 As Boolean
    Public AlarmRecordedHPS2 As Boolean
    Public AlarmRecordedPM_1 As Boolean
    Public AlarmRecordedPM_2 As Boolean
    Public AlarmRecordedODFLO As Boolean
    Public AlarmRecordedIDFLO As Boolean
    Public AlarmRecordedCM1 As Boolean
    Public AlarmRecordedCM2 As Boolean
    Public AlarmRecordedC1Status As Boolean
    Public AlarmRecordedC2Status As Boolean
    Public AlarmRecordedLOC1 As Boolean
    Public AlarmRecordedLOC2 As Boolean
    Public AlarmRecordedLowCharge1 As Boolean
    Public AlarmRecordedLowCharge2 As Boolean
    Public AlarmRecordedPERM1 As Boolean
    Public AlarmRecordedPERM2 As Boolean
    Public AlarmRecordedCondensate As Boolean
    Public AlarmRecordedMultDefrost As Boolean
    Public AlarmRecordedS1NotPumping As Boolean
    Public AlarmRecordedS2NotPumping As Boolean
    Public AlarmRecordedHPS1_HYD As Boolean
    Public AlarmRecordedLPS1_HYD As Boolean
    Public AlarmRecordedRefrigerantLeak As Boolean

    ''' <summary>
    ''' Limit flags are kept apart from the alarm flags above and the fault flags below, so each
    ''' group can be set or cleared without touching the others.
    ''' </summary>
    Public LimitRecordedLowIOut As Boolean
    Public LimitRecordedHighIOut As Boolean
    Public LimitRecordedLowOOut As Boolean
    Public LimitRecordedHighOOut As Boolean
    Public LimitRecordedS1TooHot As Boolean
    Public LimitRecordedS2TooHot As Boolean
    Public LimitRecordedS1offS2Alarm As Boolean
    Public LimitRecordedS2offS1Alarm As Boolean

    Public FaultRecordedFlash As Boolean
    Public FaultRecordedLCD As Boolean
    Public FaultRecordedDI As Boolean
    Public FaultRecordedDO As Boolean
    Public FaultRecordedPWM As Boolean
    Public FaultRecordedCBAtoD As Boolean
    Public FaultRecordedRTC As Boolean
    Public FaultRecordedKeyboard As Boolean
    Public FaultRecordedMODBUS As Boolean
    Public FaultRecordedBACNet As Boolean
    Public FaultRecordedLPS1 As Boolean
    Public FaultRecordedHPS1 As Boolean
    Public FaultRecordedLPS2 As Boolean
    Public FaultRecordedHPS2 As Boolean
    Public FaultRecordedTS1 As Boolean
    Public FaultRecordedTS2 As Boolean
    Public FaultRecordedHTS As Boolean
    Public FaultRecordedCTS As Boolean
    Public FaultRecordedI_IN As Boolean
    Public FaultRecordedI_OUT As Boolean
    Public FaultRecordedO_IN As Boolean
    Public FaultRecordedO_OUT As Boolean
    Public FaultRecordedCOLD_TANK As Boolean
    Public FaultRecordedHOT_TANK As Boolean
    Public FaultRecordedBAPISTAT As Boolean
    Public FaultRecordedLocalEEV As Boolean
    Public FaultRecordedRemoteEEV As Boolean
    Public FaultRecordedODflowmeter As Boolean
    Public FaultRecordedIDflowmeter As Boolean
    Public FaultRecordedRefrigerantLeak As Boolean
    Public FaultRecordedP2057Display As Boolean
    Public FaultRecordedIDFanMotor As Boolean

    ''' <summary>
    ''' Both UInt16 halves start at 0 and can each hold at most 65535, while the UInt32 beside them
    ''' reaches 4294967295.
    ''' </summary>
    Dim InstanceNoHigh As UInt16
    Dim InstanceNoLow As UInt16
    Dim InstanceNo As UInt32

    Dim Comport As UInt16
    Dim BoardYear As String
    Dim YF As Boolean
    Dim GEN2connected As Boolean
    Dim GEN2disconnecting As Boolean

    ''' <summary>
    ''' An Integer field starts at 0 until it is first assigned.
    ''' </summary>
    Private m_ChildFormNumber As Integer

    ''' <summary>
    ''' DasylabWriter is the export file's StreamWriter. Text written through it is buffered and
    ''' reaches the file only on Flush, Close or Dispose. While it is open, the file stays locked
    ''' against other writers, so it must be closed before it is reassigned or the form goes away.
    ''' </summary>
    Dim DasylabWriter As System.IO.StreamWriter
    ''' <summary>
    ''' The EEV positions are held as String, not as a number, so any arithmetic on them needs a
    ''' conversion first. LedToggle starts False, and SelectedFilename is Nothing until it is set.
    ''' </summary>
    Dim EEV1_Pos As String
    Dim EEV2_Pos As String
    Dim LedToggle As Boolean
    Dim SelectedFilename As String
End Class
