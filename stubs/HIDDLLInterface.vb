' STAND-IN: this file stands in for the USB HID library (a Windows DLL that this machine lacks)
' and for the coil winding machine at the other end of the USB lead. It is not the real library
' and not the real firmware: it answers the form on the protocol below and does nothing more.
'
' Program to machine: a 65-byte report, byte 0 = 0.
'   Byte 1 holds the command bits: bit0 feeder direction (1 = toward the home switch, the way the
'   feeder position counts down), bit1 bobbin direction, bit3 pause, bit5 and bit6 start and
'   finish ramp, bit7 stop. 255 asks "are you there".
'   Bytes 2-5 feeder pulses and 6-9 bobbin pulses, low byte first; 42-43 bobbin steps per
'   revolution; 46 homing; 47 limit switches enabled; 48 emergency stop installed.
' Machine to program: a 65-byte report, byte 0 = 0, bytes 1-2 a two-letter code:
'   "OK" the command is finished: at the end of a move, at once for a command without pulses,
'        for the stop and for 255. The answer to 255 carries the firmware version as text from
'        byte 3.
'   "RV" one more bobbin revolution is done (steps per revolution bobbin pulses).
'   "LH" the feeder reached its limit switch (homing, or limits enabled); that move stops there
'        and is not answered "OK".
'   "ES" the emergency stop button was pressed (when installed); all motion stops.
'   A packet with bit3 and no pulses holds the move in progress, and one without bit3 and no
'   pulses resumes a held move; neither is answered. A packet with bit3 and pulses is a jog made
'   during the pause: it runs and is answered, and the held move stays held. The stop ends any
'   move.
'
' The machine runs each move over timer ticks on the window's thread, one bobbin revolution (or
' one tenth of a feeder-only move) a tick, so the form's wait loops see its replies as they come.
' PressEmergencyStop, Unplug and PlugIn are the machine's own inputs, for tries and tests.
Imports System.Runtime.CompilerServices

Public Module HIDDLLInterface

    ''' <summary>The identity the winding machine reports over USB.</summary>
    Public Const MachineVendorID As Integer = &H1781
    Public Const MachineProductID As Integer = &H85B
    Const MachineHandle As Integer = 1
    Const FirmwareVersion As String = "Stand-in winder 1.0"

    ''' <summary>The feeder position in pulses; 0 is the home (limit) switch.</summary>
    Public FeederPosition As Long = 16000

    Private Class Move
        Public FeederPulses, BobbinPulses, FeederDone, BobbinDone As Long
        Public TowardHome, StopsAtSwitch As Boolean
    End Class

    Private host As Object
    Private WithEvents ticker As Timer
    Private plugged As Boolean = True
    Private emergencyStopInstalled As Boolean
    Private running As Move
    Private held As Move
    Private ReadOnly replies As New Queue(Of Byte())
    Private lastReply(64) As Byte

    ''' <summary>
    ''' Connects the program's window: from now on it hears OnPlugged, OnUnplugged and OnRead.
    ''' </summary>
    Public Function ConnectToHID(ByVal hostForm As Object) As Boolean
        host = hostForm
        If ticker Is Nothing Then
            ticker = New Timer()
            ticker.Interval = 10
            ticker.Enabled = True
        End If
        If plugged Then host.OnPlugged(MachineHandle)
        Return True
    End Function

    Public Function hidGetVendorID(ByVal pHandle As Integer) As Integer
        Return MachineVendorID
    End Function

    Public Function hidGetProductID(ByVal pHandle As Integer) As Integer
        Return MachineProductID
    End Function

    ''' <summary>
    ''' Copies the report that came in last into the 65 bytes that start at pData.
    ''' </summary>
    Public Function hidRead(ByVal pHandle As Integer, ByRef pData As Byte) As Boolean
        Unsafe.CopyBlock(pData, lastReply(0), 65)
        Return True
    End Function

    ''' <summary>
    ''' Hands the 65-byte report that starts at pData to the machine with this vendor and product.
    ''' </summary>
    Public Function hidWriteEx(ByVal VendorID As Integer, ByVal ProductID As Integer, ByRef pData As Byte) As Boolean
        If Not plugged Or VendorID <> MachineVendorID Or ProductID <> MachineProductID Then Return False
        Dim report(64) As Byte
        Unsafe.CopyBlock(report(0), pData, 65)
        Dim command As Byte = report(1)
        Dim feeder As Long = BitConverter.ToUInt32(report, 2)
        Dim bobbin As Long = BitConverter.ToUInt32(report, 6)
        emergencyStopInstalled = report(48) = 1
        If command = 255 Then
            Reply("OK", FirmwareVersion)
        ElseIf (command And 128) <> 0 Then
            running = Nothing
            held = Nothing
            Reply("OK")
        ElseIf feeder = 0 And bobbin = 0 Then
            If (command And 8) <> 0 Then
                If held Is Nothing Then held = running : running = Nothing
            ElseIf held IsNot Nothing Then
                running = held
                held = Nothing
            Else
                Reply("OK")
            End If
        Else
            running = New Move With {.FeederPulses = feeder, .BobbinPulses = bobbin,
                .TowardHome = (command And 1) <> 0, .StopsAtSwitch = report(46) = 1 Or report(47) = 1}
            StepsPerRevolution = report(42) + 256 * report(43)
        End If
        Return True
    End Function

    Private StepsPerRevolution As Long

    ''' <summary>The emergency stop button on the machine: when installed, all motion stops.</summary>
    Public Sub PressEmergencyStop()
        If Not emergencyStopInstalled Then Exit Sub
        running = Nothing
        held = Nothing
        Reply("ES")
    End Sub

    ''' <summary>Pulls the USB lead: the machine stops and the program hears OnUnplugged.</summary>
    Public Sub Unplug()
        plugged = False
        running = Nothing
        held = Nothing
        replies.Clear()
        host.OnUnplugged(MachineHandle)
    End Sub

    ''' <summary>Plugs the USB lead back in.</summary>
    Public Sub PlugIn()
        plugged = True
        host.OnPlugged(MachineHandle)
    End Sub

    Private Sub Reply(ByVal code As String, Optional ByVal words As String = "")
        Dim report(64) As Byte
        System.Text.Encoding.ASCII.GetBytes(code & words, 0, Len(code & words), report, 1)
        replies.Enqueue(report)
    End Sub

    ''' <summary>
    ''' One tick of the machine: the move in progress goes on by one bobbin revolution (or a tenth
    ''' of a feeder-only move), then the replies made so far reach the program.
    ''' </summary>
    Private Sub ticker_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles ticker.Tick
        Dim move As Move = running
        If move IsNot Nothing Then
            If move.BobbinPulses > 0 Then
                move.BobbinDone = Math.Min(move.BobbinPulses, move.BobbinDone + Math.Max(1, StepsPerRevolution))
                If StepsPerRevolution > 0 And move.BobbinDone Mod StepsPerRevolution = 0 Then Reply("RV")
            Else
                move.BobbinDone = Math.Min(move.BobbinPulses, move.BobbinDone + 1)
            End If
            Dim share As Double = If(move.BobbinPulses > 0, move.BobbinDone / move.BobbinPulses, (move.FeederDone + move.FeederPulses / 10) / move.FeederPulses)
            Dim feeder As Long = Math.Min(move.FeederPulses, CLng(Math.Ceiling(move.FeederPulses * share)))
            FeederPosition += If(move.TowardHome, -1, 1) * (feeder - move.FeederDone)
            move.FeederDone = feeder
            If move.TowardHome And move.StopsAtSwitch And FeederPosition <= 0 Then
                FeederPosition = 0
                running = Nothing
                Reply("LH")
            ElseIf move.FeederDone >= move.FeederPulses And move.BobbinDone >= move.BobbinPulses Then
                running = Nothing
                Reply("OK")
            End If
        End If
        Do While replies.Count > 0 And host IsNot Nothing
            lastReply = replies.Dequeue()
            host.OnRead(MachineHandle)
        Loop
    End Sub

End Module
